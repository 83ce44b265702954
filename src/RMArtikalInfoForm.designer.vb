Partial Class RMArtikalInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMArtikalInfoForm))
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.lblGrupa = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpGrupa = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgSkladista = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.mruBrend = New DevExpress.XtraEditors.MRUEdit()
        Me.lblBrend = New DevExpress.XtraEditors.LabelControl()
        Me.txtZamjenski = New DevExpress.XtraEditors.TextEdit()
        Me.lblZamjenski = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtKataloski = New DevExpress.XtraEditors.TextEdit()
        Me.lblKataloski = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOsvjezi = New System.Windows.Forms.Button()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_pregledprodajeartikla = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_pregledRezervacija = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_NeproknjizeneFakture = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmArtikalZurnalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRODAJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDNEVNIULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREZERVACIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDNEVNIIZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPCNeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPCNeto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PROIZVID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.GCNabavka = New DevExpress.XtraGrid.GridControl()
        Me.GViewNabavka = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOKPRATECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_FC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController2 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PrintableComponent2 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.LookUpKupac = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpProizvodjac = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblProizvodjac = New DevExpress.XtraEditors.LabelControl()
        Me.lblMAX = New DevExpress.XtraEditors.LabelControl()
        Me.btnZatvori = New DevExpress.XtraEditors.SimpleButton()
        Me.GridLookUpKupac = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gridLookupSifra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridLookupNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblBrojRekorda = New DevExpress.XtraEditors.LabelControl()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        CType(Me.LookUpGrupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.mruBrend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZamjenski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataloski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNabavka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewNabavka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpProizvodjac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGrupa
        '
        Me.lblGrupa.Location = New System.Drawing.Point(12, 17)
        Me.lblGrupa.Name = "lblGrupa"
        Me.lblGrupa.Size = New System.Drawing.Size(39, 13)
        Me.lblGrupa.TabIndex = 0
        Me.lblGrupa.Text = "lblGrupa"
        '
        'LookUpGrupa
        '
        Me.LookUpGrupa.EnterMoveNextControl = True
        Me.LookUpGrupa.Location = New System.Drawing.Point(85, 14)
        Me.LookUpGrupa.Name = "LookUpGrupa"
        Me.LookUpGrupa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrupa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrupa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(Nothing, System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "Poništi odabir", Nothing, Nothing, True)})
        Me.LookUpGrupa.Properties.DropDownRows = 10
        Me.LookUpGrupa.Properties.NullText = ""
        Me.LookUpGrupa.Properties.ShowFooter = False
        Me.LookUpGrupa.Properties.ShowHeader = False
        Me.LookUpGrupa.Size = New System.Drawing.Size(145, 20)
        Me.LookUpGrupa.TabIndex = 1
        '
        'rgSkladista
        '
        Me.rgSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgSkladista.EditValue = CType(0, Byte)
        Me.rgSkladista.EnterMoveNextControl = True
        Me.rgSkladista.Location = New System.Drawing.Point(803, 12)
        Me.rgSkladista.Name = "rgSkladista"
        Me.rgSkladista.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSkladista.Properties.Appearance.Options.UseBackColor = True
        Me.rgSkladista.Properties.Columns = 2
        Me.rgSkladista.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "zbirNo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "sklaDisTE")})
        Me.rgSkladista.Size = New System.Drawing.Size(200, 29)
        Me.rgSkladista.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.mruBrend)
        Me.PanelControl1.Controls.Add(Me.lblBrend)
        Me.PanelControl1.Controls.Add(Me.txtZamjenski)
        Me.PanelControl1.Controls.Add(Me.lblZamjenski)
        Me.PanelControl1.Controls.Add(Me.txtNaziv)
        Me.PanelControl1.Controls.Add(Me.lblNaziv)
        Me.PanelControl1.Controls.Add(Me.txtKataloski)
        Me.PanelControl1.Controls.Add(Me.lblKataloski)
        Me.PanelControl1.Controls.Add(Me.txtSifra)
        Me.PanelControl1.Controls.Add(Me.lblSifra)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 67)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(950, 59)
        Me.PanelControl1.TabIndex = 3
        Me.PanelControl1.TabStop = True
        '
        'mruBrend
        '
        Me.mruBrend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mruBrend.EnterMoveNextControl = True
        Me.mruBrend.Location = New System.Drawing.Point(824, 31)
        Me.mruBrend.Name = "mruBrend"
        Me.mruBrend.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mruBrend.Size = New System.Drawing.Size(121, 20)
        Me.mruBrend.TabIndex = 9
        '
        'lblBrend
        '
        Me.lblBrend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrend.Location = New System.Drawing.Point(824, 12)
        Me.lblBrend.Name = "lblBrend"
        Me.lblBrend.Size = New System.Drawing.Size(38, 13)
        Me.lblBrend.TabIndex = 8
        Me.lblBrend.Text = "lblBrend"
        '
        'txtZamjenski
        '
        Me.txtZamjenski.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZamjenski.EnterMoveNextControl = True
        Me.txtZamjenski.Location = New System.Drawing.Point(662, 31)
        Me.txtZamjenski.Name = "txtZamjenski"
        Me.txtZamjenski.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZamjenski.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZamjenski.Properties.MaxLength = 20
        Me.txtZamjenski.Size = New System.Drawing.Size(156, 20)
        Me.txtZamjenski.TabIndex = 7
        '
        'lblZamjenski
        '
        Me.lblZamjenski.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZamjenski.Location = New System.Drawing.Point(662, 12)
        Me.lblZamjenski.Name = "lblZamjenski"
        Me.lblZamjenski.Size = New System.Drawing.Size(57, 13)
        Me.lblZamjenski.TabIndex = 6
        Me.lblZamjenski.Text = "lblZamjenski"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(283, 31)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(373, 20)
        Me.txtNaziv.TabIndex = 5
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(283, 12)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 4
        Me.lblNaziv.Text = "lblNaziv"
        '
        'txtKataloski
        '
        Me.txtKataloski.EnterMoveNextControl = True
        Me.txtKataloski.Location = New System.Drawing.Point(121, 31)
        Me.txtKataloski.Name = "txtKataloski"
        Me.txtKataloski.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKataloski.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKataloski.Properties.MaxLength = 30
        Me.txtKataloski.Size = New System.Drawing.Size(156, 20)
        Me.txtKataloski.TabIndex = 3
        '
        'lblKataloski
        '
        Me.lblKataloski.Location = New System.Drawing.Point(121, 12)
        Me.lblKataloski.Name = "lblKataloski"
        Me.lblKataloski.Size = New System.Drawing.Size(52, 13)
        Me.lblKataloski.TabIndex = 2
        Me.lblKataloski.Text = "lblKataloski"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(15, 31)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(100, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(15, 12)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Image = CType(resources.GetObject("btnOsvjezi.Image"), System.Drawing.Image)
        Me.btnOsvjezi.Location = New System.Drawing.Point(968, 62)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(64, 64)
        Me.btnOsvjezi.TabIndex = 4
        Me.btnOsvjezi.UseVisualStyleBackColor = True
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm
        Me.GControl.Location = New System.Drawing.Point(12, 132)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1020, 232)
        Me.GControl.TabIndex = 9
        Me.GControl.ToolTipController = Me.ToolTipController1
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_pregledprodajeartikla, Me.cm_pregledRezervacija, Me.cm_NeproknjizeneFakture, Me.CmArtikalZurnalToolStripMenuItem})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(212, 92)
        '
        'cm_pregledprodajeartikla
        '
        Me.cm_pregledprodajeartikla.Name = "cm_pregledprodajeartikla"
        Me.cm_pregledprodajeartikla.Size = New System.Drawing.Size(211, 22)
        Me.cm_pregledprodajeartikla.Text = "cm_pregledprodajeartikla"
        '
        'cm_pregledRezervacija
        '
        Me.cm_pregledRezervacija.Name = "cm_pregledRezervacija"
        Me.cm_pregledRezervacija.Size = New System.Drawing.Size(211, 22)
        Me.cm_pregledRezervacija.Text = "cm_pregledRezervacija"
        '
        'cm_NeproknjizeneFakture
        '
        Me.cm_NeproknjizeneFakture.Name = "cm_NeproknjizeneFakture"
        Me.cm_NeproknjizeneFakture.Size = New System.Drawing.Size(211, 22)
        Me.cm_NeproknjizeneFakture.Text = "cm_NeproknjizeneFakture"
        '
        'CmArtikalZurnalToolStripMenuItem
        '
        Me.CmArtikalZurnalToolStripMenuItem.Name = "CmArtikalZurnalToolStripMenuItem"
        Me.CmArtikalZurnalToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CmArtikalZurnalToolStripMenuItem.Text = "cm_ArtikalZurnal"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colART_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colRASPOLOZIVO, Me.colPOC, Me.colSTANJE, Me.colIZLAZ, Me.colPRODAJA, Me.colDNEVNIULAZ, Me.colREZERVACIJA, Me.colDNEVNIIZLAZ, Me.colNC, Me.colVPC, Me.colVPCNeto, Me.colPOPUSTPOS, Me.colMPC, Me.colMPCNeto, Me.colART_NAZIV2, Me.colART_ZAMJENSKI, Me.colART_JM, Me.colART_VRSTA, Me.colART_GRUPA, Me.colART_PROIZVID, Me.colSKC_OPIS})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.FieldName = "SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.FixedWidth = True
        Me.colSKLADISTE.Visible = True
        Me.colSKLADISTE.VisibleIndex = 0
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 1
        Me.colART_SIFRA.Width = 65
        '
        'colART_KATBR
        '
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 2
        Me.colART_KATBR.Width = 53
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 3
        Me.colART_NAZIV.Width = 139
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
        Me.colRASPOLOZIVO.Visible = True
        Me.colRASPOLOZIVO.VisibleIndex = 4
        Me.colRASPOLOZIVO.Width = 53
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
        Me.colPOC.Visible = True
        Me.colPOC.VisibleIndex = 5
        Me.colPOC.Width = 53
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
        Me.colSTANJE.Visible = True
        Me.colSTANJE.VisibleIndex = 6
        Me.colSTANJE.Width = 53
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
        Me.colIZLAZ.VisibleIndex = 7
        Me.colIZLAZ.Width = 53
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
        Me.colPRODAJA.Visible = True
        Me.colPRODAJA.VisibleIndex = 8
        Me.colPRODAJA.Width = 70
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
        Me.colDNEVNIULAZ.Visible = True
        Me.colDNEVNIULAZ.VisibleIndex = 9
        Me.colDNEVNIULAZ.Width = 52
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
        Me.colREZERVACIJA.Visible = True
        Me.colREZERVACIJA.VisibleIndex = 10
        Me.colREZERVACIJA.Width = 52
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
        Me.colDNEVNIIZLAZ.Visible = True
        Me.colDNEVNIIZLAZ.VisibleIndex = 11
        Me.colDNEVNIIZLAZ.Width = 52
        '
        'colNC
        '
        Me.colNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNC.DisplayFormat.FormatString = "n2"
        Me.colNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNC.FieldName = "NC"
        Me.colNC.Name = "colNC"
        Me.colNC.OptionsColumn.AllowEdit = False
        Me.colNC.OptionsColumn.AllowFocus = False
        Me.colNC.OptionsFilter.AllowAutoFilter = False
        Me.colNC.Visible = True
        Me.colNC.VisibleIndex = 12
        Me.colNC.Width = 52
        '
        'colVPC
        '
        Me.colVPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPC.DisplayFormat.FormatString = "n2"
        Me.colVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPC.FieldName = "VPC"
        Me.colVPC.Name = "colVPC"
        Me.colVPC.OptionsColumn.AllowEdit = False
        Me.colVPC.OptionsColumn.AllowFocus = False
        Me.colVPC.OptionsFilter.AllowAutoFilter = False
        Me.colVPC.Visible = True
        Me.colVPC.VisibleIndex = 13
        Me.colVPC.Width = 52
        '
        'colVPCNeto
        '
        Me.colVPCNeto.DisplayFormat.FormatString = "n2"
        Me.colVPCNeto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPCNeto.FieldName = "VPCNeto"
        Me.colVPCNeto.Name = "colVPCNeto"
        Me.colVPCNeto.OptionsColumn.AllowEdit = False
        Me.colVPCNeto.OptionsColumn.AllowFocus = False
        Me.colVPCNeto.Visible = True
        Me.colVPCNeto.VisibleIndex = 14
        '
        'colPOPUSTPOS
        '
        Me.colPOPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colPOPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOPUSTPOS.FieldName = "POPUSTPOS"
        Me.colPOPUSTPOS.Name = "colPOPUSTPOS"
        Me.colPOPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colPOPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colPOPUSTPOS.Visible = True
        Me.colPOPUSTPOS.VisibleIndex = 15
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
        Me.colMPC.VisibleIndex = 16
        Me.colMPC.Width = 52
        '
        'colMPCNeto
        '
        Me.colMPCNeto.DisplayFormat.FormatString = "n2"
        Me.colMPCNeto.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPCNeto.FieldName = "MPCNeto"
        Me.colMPCNeto.Name = "colMPCNeto"
        Me.colMPCNeto.OptionsColumn.AllowEdit = False
        Me.colMPCNeto.OptionsColumn.AllowFocus = False
        Me.colMPCNeto.Visible = True
        Me.colMPCNeto.VisibleIndex = 17
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.FieldName = "ART_NAZIV2"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.Visible = True
        Me.colART_NAZIV2.VisibleIndex = 18
        Me.colART_NAZIV2.Width = 71
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.Visible = True
        Me.colART_ZAMJENSKI.VisibleIndex = 19
        Me.colART_ZAMJENSKI.Width = 74
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        '
        'colART_VRSTA
        '
        Me.colART_VRSTA.FieldName = "ART_VRSTA"
        Me.colART_VRSTA.Name = "colART_VRSTA"
        Me.colART_VRSTA.OptionsColumn.AllowEdit = False
        Me.colART_VRSTA.OptionsColumn.AllowFocus = False
        Me.colART_VRSTA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        '
        'colART_PROIZVID
        '
        Me.colART_PROIZVID.FieldName = "ART_PROIZVID"
        Me.colART_PROIZVID.Name = "colART_PROIZVID"
        Me.colART_PROIZVID.OptionsColumn.AllowEdit = False
        Me.colART_PROIZVID.OptionsColumn.AllowFocus = False
        '
        'colSKC_OPIS
        '
        Me.colSKC_OPIS.Caption = "opis lokacija"
        Me.colSKC_OPIS.FieldName = "SKC_OPIS"
        Me.colSKC_OPIS.Name = "colSKC_OPIS"
        Me.colSKC_OPIS.OptionsColumn.AllowEdit = False
        Me.colSKC_OPIS.OptionsColumn.AllowFocus = False
        Me.colSKC_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'GCNabavka
        '
        Me.GCNabavka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNabavka.Location = New System.Drawing.Point(12, 370)
        Me.GCNabavka.MainView = Me.GViewNabavka
        Me.GCNabavka.Name = "GCNabavka"
        Me.GCNabavka.Size = New System.Drawing.Size(1020, 199)
        Me.GCNabavka.TabIndex = 10
        Me.GCNabavka.ToolTipController = Me.ToolTipController2
        Me.GCNabavka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewNabavka})
        '
        'GViewNabavka
        '
        Me.GViewNabavka.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colRMZ_DOKPRATECI, Me.colRMS_ULAZ, Me.colRMS_FC, Me.colRMS_POPUSTPOS, Me.colRMS_NC, Me.colRMS_ULAZNV})
        Me.GViewNabavka.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewNabavka.GridControl = Me.GCNabavka
        Me.GViewNabavka.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GViewNabavka.Name = "GViewNabavka"
        Me.GViewNabavka.OptionsBehavior.FocusLeaveOnTab = True
        Me.GViewNabavka.OptionsCustomization.AllowGroup = False
        Me.GViewNabavka.OptionsNavigation.UseTabKey = False
        Me.GViewNabavka.OptionsView.ShowFooter = True
        Me.GViewNabavka.OptionsView.ShowGroupPanel = False
        Me.GViewNabavka.OptionsView.ShowIndicator = False
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 0
        Me.colRMZ_SKLADISTE.Width = 77
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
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
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 110
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 3
        Me.colRMZ_PARTNER.Width = 160
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.Visible = True
        Me.colRMZ_DOKPRATECI.VisibleIndex = 4
        Me.colRMZ_DOKPRATECI.Width = 152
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
        Me.colRMS_ULAZ.VisibleIndex = 5
        Me.colRMS_ULAZ.Width = 103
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
        Me.colRMS_FC.VisibleIndex = 6
        Me.colRMS_FC.Width = 103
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
        Me.colRMS_POPUSTPOS.VisibleIndex = 7
        Me.colRMS_POPUSTPOS.Width = 103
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
        Me.colRMS_NC.VisibleIndex = 8
        Me.colRMS_NC.Width = 109
        '
        'colRMS_ULAZNV
        '
        Me.colRMS_ULAZNV.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZNV.FieldName = "RMS_ULAZNV"
        Me.colRMS_ULAZNV.Name = "colRMS_ULAZNV"
        Me.colRMS_ULAZNV.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZNV.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZNV.Visible = True
        Me.colRMS_ULAZNV.VisibleIndex = 9
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1009, 10)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 10
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 7
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Artikal Info"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Contoso Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Contoso EDI - Artikal Info"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Artikal Info"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "Contoso EDI - Artikal Info"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1, Me.PrintableComponent2})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Landscape = True
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'PrintableComponent2
        '
        Me.PrintableComponent2.Component = Me.GCNabavka
        Me.PrintableComponent2.Landscape = True
        Me.PrintableComponent2.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent2.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent2.PrintingSystemBase = Me.PrintGControl
        '
        'LookUpKupac
        '
        Me.LookUpKupac.EnterMoveNextControl = True
        Me.LookUpKupac.Location = New System.Drawing.Point(814, 40)
        Me.LookUpKupac.Name = "LookUpKupac"
        Me.LookUpKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpKupac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(Nothing, System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "Poništi odabir", Nothing, Nothing, True)})
        Me.LookUpKupac.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 250, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.LookUpKupac.Properties.DropDownRows = 20
        Me.LookUpKupac.Properties.NullText = ""
        Me.LookUpKupac.Properties.ShowFooter = False
        Me.LookUpKupac.Properties.ShowHeader = False
        Me.LookUpKupac.Size = New System.Drawing.Size(38, 20)
        Me.LookUpKupac.TabIndex = 6
        Me.LookUpKupac.Visible = False
        '
        'lblKupac
        '
        Me.lblKupac.Location = New System.Drawing.Point(243, 17)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(39, 13)
        Me.lblKupac.TabIndex = 5
        Me.lblKupac.Text = "lblKupac"
        '
        'LookUpProizvodjac
        '
        Me.LookUpProizvodjac.EnterMoveNextControl = True
        Me.LookUpProizvodjac.Location = New System.Drawing.Point(314, 40)
        Me.LookUpProizvodjac.Name = "LookUpProizvodjac"
        Me.LookUpProizvodjac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpProizvodjac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpProizvodjac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(Nothing, System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "Poništi odabir", Nothing, Nothing, True)})
        Me.LookUpProizvodjac.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("P_NAZIV", "Naziv", 250, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Utils.DefaultBoolean.True)})
        Me.LookUpProizvodjac.Properties.DropDownRows = 20
        Me.LookUpProizvodjac.Properties.NullText = ""
        Me.LookUpProizvodjac.Properties.ShowFooter = False
        Me.LookUpProizvodjac.Properties.ShowHeader = False
        Me.LookUpProizvodjac.Size = New System.Drawing.Size(164, 20)
        Me.LookUpProizvodjac.TabIndex = 8
        '
        'lblProizvodjac
        '
        Me.lblProizvodjac.Location = New System.Drawing.Point(243, 44)
        Me.lblProizvodjac.Name = "lblProizvodjac"
        Me.lblProizvodjac.Size = New System.Drawing.Size(65, 13)
        Me.lblProizvodjac.TabIndex = 7
        Me.lblProizvodjac.Text = "lblProizvodjac"
        '
        'lblMAX
        '
        Me.lblMAX.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMAX.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblMAX.Location = New System.Drawing.Point(12, 43)
        Me.lblMAX.Name = "lblMAX"
        Me.lblMAX.Size = New System.Drawing.Size(218, 13)
        Me.lblMAX.TabIndex = 11
        Me.lblMAX.Text = "Maksimalan broj rekorda 500 prikazan"
        Me.lblMAX.Visible = False
        '
        'btnZatvori
        '
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(718, 15)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(57, 39)
        Me.btnZatvori.TabIndex = 12
        Me.btnZatvori.Text = "btnZatvori"
        Me.btnZatvori.Visible = False
        '
        'GridLookUpKupac
        '
        Me.GridLookUpKupac.EnterMoveNextControl = True
        Me.GridLookUpKupac.Location = New System.Drawing.Point(314, 14)
        Me.GridLookUpKupac.Name = "GridLookUpKupac"
        Me.GridLookUpKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridLookUpKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GridLookUpKupac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(Nothing, System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "Poništi odabir", Nothing, Nothing, True)})
        Me.GridLookUpKupac.Properties.NullText = ""
        Me.GridLookUpKupac.Properties.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.GridLookUpKupac.Properties.PopupFormSize = New System.Drawing.Size(400, 200)
        Me.GridLookUpKupac.Properties.View = Me.GridLookUpEdit1View
        Me.GridLookUpKupac.Size = New System.Drawing.Size(164, 20)
        Me.GridLookUpKupac.TabIndex = 6
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gridLookupSifra, Me.gridLookupNaziv})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'gridLookupSifra
        '
        Me.gridLookupSifra.FieldName = "Sifra"
        Me.gridLookupSifra.Name = "gridLookupSifra"
        Me.gridLookupSifra.OptionsColumn.AllowEdit = False
        Me.gridLookupSifra.OptionsColumn.AllowFocus = False
        Me.gridLookupSifra.OptionsColumn.FixedWidth = True
        Me.gridLookupSifra.Visible = True
        Me.gridLookupSifra.VisibleIndex = 0
        '
        'gridLookupNaziv
        '
        Me.gridLookupNaziv.FieldName = "Naziv"
        Me.gridLookupNaziv.Name = "gridLookupNaziv"
        Me.gridLookupNaziv.OptionsColumn.AllowEdit = False
        Me.gridLookupNaziv.OptionsColumn.AllowFocus = False
        Me.gridLookupNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.gridLookupNaziv.Visible = True
        Me.gridLookupNaziv.VisibleIndex = 1
        '
        'lblBrojRekorda
        '
        Me.lblBrojRekorda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrojRekorda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBrojRekorda.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBrojRekorda.Location = New System.Drawing.Point(903, 44)
        Me.lblBrojRekorda.Name = "lblBrojRekorda"
        Me.lblBrojRekorda.Size = New System.Drawing.Size(129, 18)
        Me.lblBrojRekorda.TabIndex = 14
        Me.lblBrojRekorda.Text = "Broj rekorda: 0"
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(674, 15)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 9
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 19
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(554, 14)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 55, 42, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 16
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(494, 17)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(45, 13)
        Me.lblOdDatuma.TabIndex = 15
        Me.lblOdDatuma.Text = "od datum"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(494, 43)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(45, 13)
        Me.lblDoDatuma.TabIndex = 17
        Me.lblDoDatuma.Text = "do datum"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(554, 40)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 55, 53, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 18
        '
        'RMArtikalInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 581)
        Me.Controls.Add(Me.cboPeriodi)
        Me.Controls.Add(Me.deOdDatuma)
        Me.Controls.Add(Me.lblOdDatuma)
        Me.Controls.Add(Me.lblDoDatuma)
        Me.Controls.Add(Me.deDodatuma)
        Me.Controls.Add(Me.lblBrojRekorda)
        Me.Controls.Add(Me.GridLookUpKupac)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.lblMAX)
        Me.Controls.Add(Me.LookUpProizvodjac)
        Me.Controls.Add(Me.lblProizvodjac)
        Me.Controls.Add(Me.LookUpKupac)
        Me.Controls.Add(Me.lblKupac)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GCNabavka)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.rgSkladista)
        Me.Controls.Add(Me.LookUpGrupa)
        Me.Controls.Add(Me.lblGrupa)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(920, 540)
        Me.Name = "RMArtikalInfoForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RMArtikalInfoForm"
        CType(Me.LookUpGrupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.mruBrend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZamjenski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataloski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNabavka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewNabavka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpProizvodjac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
