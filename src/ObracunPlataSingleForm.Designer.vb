Partial Class ObracunPlataSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ObracunPlataSingleForm))
        Me.btnSnimiRadnik = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCash = New DevExpress.XtraEditors.TextEdit()
        Me.ceKoeficijent = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKoeficijnet = New DevExpress.XtraEditors.LabelControl()
        Me.ceDodatniKoef = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMinuliGod = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMinuli = New DevExpress.XtraEditors.LabelControl()
        Me.ceMinuliKoef = New DevExpress.XtraEditors.CalcEdit()
        Me.btnIzmjeniObustavu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaObustava = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniDodatak = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoviDodatak = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniOsnovicu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovaOsnovica = New DevExpress.XtraEditors.SimpleButton()
        Me.GCCObustave = New DevExpress.XtraGrid.GridControl()
        Me.GViewObustave = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPLO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_IDObustave = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLO_KREDITID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLO_PARTNERID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLO_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLO_POZIVNABROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_POCETNOSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLO_IZNOSRATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLO_BROJRACUNA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelDole = New DevExpress.XtraEditors.PanelControl()
        Me.cePIODodatniPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPIODodatni = New DevExpress.XtraEditors.LabelControl()
        Me.txtPIODodatniIznos = New DevExpress.XtraEditors.TextEdit()
        Me.cboVrstaIsplate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblVrstaIsplate = New DevExpress.XtraEditors.LabelControl()
        Me.txtPIOIznos = New DevExpress.XtraEditors.TextEdit()
        Me.txtOsnovicePoreza = New DevExpress.XtraEditors.TextEdit()
        Me.txtNeto = New DevExpress.XtraEditors.TextEdit()
        Me.lblNETO = New DevExpress.XtraEditors.LabelControl()
        Me.ceLicniOdbitak = New DevExpress.XtraEditors.CalcEdit()
        Me.ceKoefLicnogOdbitka = New DevExpress.XtraEditors.CalcEdit()
        Me.lblLicniOdbitak = New DevExpress.XtraEditors.LabelControl()
        Me.cePorezPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.ceDJERPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.lblDJER = New DevExpress.XtraEditors.LabelControl()
        Me.txtDJERIznos = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezIznos = New DevExpress.XtraEditors.TextEdit()
        Me.ceNEZPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNEZ = New DevExpress.XtraEditors.LabelControl()
        Me.txtNEZIznos = New DevExpress.XtraEditors.TextEdit()
        Me.ceZDRPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.cePIOPosto = New DevExpress.XtraEditors.CalcEdit()
        Me.lblZDR = New DevExpress.XtraEditors.LabelControl()
        Me.txtZDRIznos = New DevExpress.XtraEditors.TextEdit()
        Me.lblPIO = New DevExpress.XtraEditors.LabelControl()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.lblPosto = New DevExpress.XtraEditors.LabelControl()
        Me.GCCOsnovice = New DevExpress.XtraGrid.GridControl()
        Me.GViewOsnovice = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLSO_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLSO_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLSO_SATI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLSO_STOPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLSO_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_MINULI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_STIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOtkaziRadnik = New DevExpress.XtraEditors.SimpleButton()
        Me.GCCDodaci = New DevExpress.XtraGrid.GridControl()
        Me.GViewDodaci = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDDodaci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLS_IDDodaci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLD_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLSD_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLSD_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblPLS_RADNIK = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCash = New DevExpress.XtraEditors.LabelControl()
        Me.GCOsnovice = New DevExpress.XtraEditors.GroupControl()
        Me.btnPreracunNefinansijskiPraviBruto = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBrojRacuna = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojRacuna = New DevExpress.XtraEditors.LabelControl()
        Me.btnPreracunNefinansijski = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPozivNaBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblPozivNaBroj = New DevExpress.XtraEditors.LabelControl()
        Me.txtNazivOsnovice = New DevExpress.XtraEditors.TextEdit()
        Me.lblNazivOsnovice = New DevExpress.XtraEditors.LabelControl()
        Me.ceStopa_ili_Iznos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblStopa_ili_Iznos = New DevExpress.XtraEditors.LabelControl()
        Me.ceSati = New DevExpress.XtraEditors.CalcEdit()
        Me.lblSati = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiOsnovice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkaziOsnovice = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpOsnovice = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.txtCash.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKoeficijent.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDodatniKoef.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMinuliGod.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMinuliKoef.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCObustave, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewObustave, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelDole, ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDole.SuspendLayout()
        CType(Me.cePIODodatniPosto.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIODodatniIznos.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaIsplate.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIOIznos.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOsnovicePoreza.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNeto.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLicniOdbitak.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKoefLicnogOdbitka.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePorezPosto.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDJERPosto.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDJERIznos.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezIznos.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNEZPosto.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNEZIznos.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZDRPosto.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePIOPosto.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZDRIznos.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCOsnovice, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewOsnovice, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCCDodaci, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewDodaci, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GCOsnovice, ComponentModel.ISupportInitialize).BeginInit()
        Me.GCOsnovice.SuspendLayout()
        CType(Me.txtBrojRacuna.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPozivNaBroj.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNazivOsnovice.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStopa_ili_Iznos.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSati.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpOsnovice.Properties, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSnimiRadnik
        '
        Me.btnSnimiRadnik.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiRadnik.Location = New System.Drawing.Point(804, 599)
        Me.btnSnimiRadnik.Name = "btnSnimiRadnik"
        Me.btnSnimiRadnik.Size = New System.Drawing.Size(93, 26)
        Me.btnSnimiRadnik.TabIndex = 14
        Me.btnSnimiRadnik.Text = "snimI"
        '
        'txtCash
        '
        Me.txtCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCash.Location = New System.Drawing.Point(761, 573)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCash.Properties.Appearance.Options.UseFont = True
        Me.txtCash.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCash.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCash.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtCash.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCash.Properties.ReadOnly = True
        Me.txtCash.Size = New System.Drawing.Size(136, 20)
        Me.txtCash.TabIndex = 13
        Me.txtCash.TabStop = False
        '
        'ceKoeficijent
        '
        Me.ceKoeficijent.EnterMoveNextControl = True
        Me.ceKoeficijent.Location = New System.Drawing.Point(226, 12)
        Me.ceKoeficijent.Name = "ceKoeficijent"
        Me.ceKoeficijent.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKoeficijent.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKoeficijent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKoeficijent.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKoeficijent.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoeficijent.Properties.EditFormat.FormatString = "n2"
        Me.ceKoeficijent.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoeficijent.Properties.Mask.EditMask = "n2"
        Me.ceKoeficijent.Size = New System.Drawing.Size(74, 20)
        Me.ceKoeficijent.TabIndex = 3
        '
        'lblKoeficijnet
        '
        Me.lblKoeficijnet.Location = New System.Drawing.Point(18, 15)
        Me.lblKoeficijnet.Name = "lblKoeficijnet"
        Me.lblKoeficijnet.Size = New System.Drawing.Size(60, 13)
        Me.lblKoeficijnet.TabIndex = 2
        Me.lblKoeficijnet.Text = "lblKoeficijnet"
        '
        'ceDodatniKoef
        '
        Me.ceDodatniKoef.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceDodatniKoef.EnterMoveNextControl = True
        Me.ceDodatniKoef.Location = New System.Drawing.Point(306, 12)
        Me.ceDodatniKoef.Name = "ceDodatniKoef"
        Me.ceDodatniKoef.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDodatniKoef.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDodatniKoef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceDodatniKoef.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDodatniKoef.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDodatniKoef.Properties.EditFormat.FormatString = "n2"
        Me.ceDodatniKoef.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDodatniKoef.Properties.Mask.EditMask = "n2"
        Me.ceDodatniKoef.Size = New System.Drawing.Size(116, 20)
        Me.ceDodatniKoef.TabIndex = 4
        '
        'ceMinuliGod
        '
        Me.ceMinuliGod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceMinuliGod.EnterMoveNextControl = True
        Me.ceMinuliGod.Location = New System.Drawing.Point(306, 38)
        Me.ceMinuliGod.Name = "ceMinuliGod"
        Me.ceMinuliGod.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMinuliGod.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMinuliGod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMinuliGod.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMinuliGod.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinuliGod.Properties.EditFormat.FormatString = "n2"
        Me.ceMinuliGod.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinuliGod.Properties.Mask.EditMask = "n2"
        Me.ceMinuliGod.Size = New System.Drawing.Size(116, 20)
        Me.ceMinuliGod.TabIndex = 7
        '
        'lblMinuli
        '
        Me.lblMinuli.Location = New System.Drawing.Point(18, 41)
        Me.lblMinuli.Name = "lblMinuli"
        Me.lblMinuli.Size = New System.Drawing.Size(36, 13)
        Me.lblMinuli.TabIndex = 5
        Me.lblMinuli.Text = "lblMinuli"
        '
        'ceMinuliKoef
        '
        Me.ceMinuliKoef.EnterMoveNextControl = True
        Me.ceMinuliKoef.Location = New System.Drawing.Point(226, 38)
        Me.ceMinuliKoef.Name = "ceMinuliKoef"
        Me.ceMinuliKoef.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMinuliKoef.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMinuliKoef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMinuliKoef.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMinuliKoef.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinuliKoef.Properties.EditFormat.FormatString = "n2"
        Me.ceMinuliKoef.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinuliKoef.Properties.Mask.EditMask = "n2"
        Me.ceMinuliKoef.Size = New System.Drawing.Size(74, 20)
        Me.ceMinuliKoef.TabIndex = 6
        '
        'btnIzmjeniObustavu
        '
        Me.btnIzmjeniObustavu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniObustavu.Location = New System.Drawing.Point(804, 317)
        Me.btnIzmjeniObustavu.Name = "btnIzmjeniObustavu"
        Me.btnIzmjeniObustavu.Size = New System.Drawing.Size(93, 24)
        Me.btnIzmjeniObustavu.TabIndex = 7
        Me.btnIzmjeniObustavu.Text = "btnIzmjeniObustavu"
        '
        'btnNovaObustava
        '
        Me.btnNovaObustava.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaObustava.Location = New System.Drawing.Point(705, 317)
        Me.btnNovaObustava.Name = "btnNovaObustava"
        Me.btnNovaObustava.Size = New System.Drawing.Size(93, 24)
        Me.btnNovaObustava.TabIndex = 8
        Me.btnNovaObustava.Text = "btnNovaObustava"
        '
        'btnIzmjeniDodatak
        '
        Me.btnIzmjeniDodatak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniDodatak.Location = New System.Drawing.Point(804, 537)
        Me.btnIzmjeniDodatak.Name = "btnIzmjeniDodatak"
        Me.btnIzmjeniDodatak.Size = New System.Drawing.Size(93, 24)
        Me.btnIzmjeniDodatak.TabIndex = 11
        Me.btnIzmjeniDodatak.Text = "btnIzmjeniDodatak"
        '
        'btnNoviDodatak
        '
        Me.btnNoviDodatak.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoviDodatak.Location = New System.Drawing.Point(705, 537)
        Me.btnNoviDodatak.Name = "btnNoviDodatak"
        Me.btnNoviDodatak.Size = New System.Drawing.Size(93, 24)
        Me.btnNoviDodatak.TabIndex = 10
        Me.btnNoviDodatak.Text = "btnNoviDodatak"
        '
        'btnIzmjeniOsnovicu
        '
        Me.btnIzmjeniOsnovicu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniOsnovicu.Location = New System.Drawing.Point(352, 317)
        Me.btnIzmjeniOsnovicu.Name = "btnIzmjeniOsnovicu"
        Me.btnIzmjeniOsnovicu.Size = New System.Drawing.Size(93, 24)
        Me.btnIzmjeniOsnovicu.TabIndex = 4
        Me.btnIzmjeniOsnovicu.Text = "btnIzmjeniOsnovicu"
        '
        'btnNovaOsnovica
        '
        Me.btnNovaOsnovica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovaOsnovica.Location = New System.Drawing.Point(253, 317)
        Me.btnNovaOsnovica.Name = "btnNovaOsnovica"
        Me.btnNovaOsnovica.Size = New System.Drawing.Size(93, 24)
        Me.btnNovaOsnovica.TabIndex = 3
        Me.btnNovaOsnovica.Text = "btnNovaOsnovica"
        '
        'GCCObustave
        '
        Me.GCCObustave.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCCObustave.Location = New System.Drawing.Point(451, 42)
        Me.GCCObustave.MainView = Me.GViewObustave
        Me.GCCObustave.Name = "GCCObustave"
        Me.GCCObustave.Size = New System.Drawing.Size(446, 273)
        Me.GCCObustave.TabIndex = 6
        Me.GCCObustave.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewObustave})
        '
        'GViewObustave
        '
        Me.GViewObustave.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLO_ID, Me.colPLS_IDObustave, Me.colPLO_KREDITID, Me.colPLO_PARTNERID, Me.colPLO_OPIS, Me.colPLO_POZIVNABROJ, Me.colKR_POCETNOSTANJE, Me.colPLO_IZNOSRATE, Me.colPLO_BROJRACUNA})
        Me.GViewObustave.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewObustave.GridControl = Me.GCCObustave
        Me.GViewObustave.Name = "GViewObustave"
        Me.GViewObustave.OptionsCustomization.AllowColumnMoving = False
        Me.GViewObustave.OptionsCustomization.AllowFilter = False
        Me.GViewObustave.OptionsCustomization.AllowGroup = False
        Me.GViewObustave.OptionsMenu.EnableColumnMenu = False
        Me.GViewObustave.OptionsMenu.EnableFooterMenu = False
        Me.GViewObustave.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewObustave.OptionsNavigation.UseTabKey = False
        Me.GViewObustave.OptionsView.ShowFooter = True
        Me.GViewObustave.OptionsView.ShowGroupPanel = False
        Me.GViewObustave.OptionsView.ShowIndicator = False
        Me.GViewObustave.OptionsView.ShowViewCaption = True
        Me.GViewObustave.ViewCaption = "obostaveje"
        '
        'colPLO_ID
        '
        Me.colPLO_ID.FieldName = "PLO_ID"
        Me.colPLO_ID.Name = "colPLO_ID"
        Me.colPLO_ID.OptionsColumn.AllowEdit = False
        Me.colPLO_ID.OptionsColumn.AllowFocus = False
        '
        'colPLS_IDObustave
        '
        Me.colPLS_IDObustave.FieldName = "PLS_ID"
        Me.colPLS_IDObustave.Name = "colPLS_IDObustave"
        Me.colPLS_IDObustave.OptionsColumn.AllowEdit = False
        Me.colPLS_IDObustave.OptionsColumn.AllowFocus = False
        '
        'colPLO_KREDITID
        '
        Me.colPLO_KREDITID.FieldName = "PLO_KREDITID"
        Me.colPLO_KREDITID.Name = "colPLO_KREDITID"
        Me.colPLO_KREDITID.OptionsColumn.AllowEdit = False
        Me.colPLO_KREDITID.OptionsColumn.AllowFocus = False
        '
        'colPLO_PARTNERID
        '
        Me.colPLO_PARTNERID.FieldName = "PLO_PARTNERID"
        Me.colPLO_PARTNERID.Name = "colPLO_PARTNERID"
        Me.colPLO_PARTNERID.OptionsColumn.AllowEdit = False
        Me.colPLO_PARTNERID.OptionsColumn.AllowFocus = False
        '
        'colPLO_OPIS
        '
        Me.colPLO_OPIS.FieldName = "PLO_OPIS"
        Me.colPLO_OPIS.Name = "colPLO_OPIS"
        Me.colPLO_OPIS.OptionsColumn.AllowEdit = False
        Me.colPLO_OPIS.OptionsColumn.AllowFocus = False
        Me.colPLO_OPIS.Visible = True
        Me.colPLO_OPIS.VisibleIndex = 0
        Me.colPLO_OPIS.Width = 120
        '
        'colPLO_POZIVNABROJ
        '
        Me.colPLO_POZIVNABROJ.FieldName = "PLO_POZIVNABROJ"
        Me.colPLO_POZIVNABROJ.Name = "colPLO_POZIVNABROJ"
        Me.colPLO_POZIVNABROJ.OptionsColumn.AllowEdit = False
        Me.colPLO_POZIVNABROJ.OptionsColumn.AllowFocus = False
        Me.colPLO_POZIVNABROJ.Visible = True
        Me.colPLO_POZIVNABROJ.VisibleIndex = 1
        Me.colPLO_POZIVNABROJ.Width = 110
        '
        'colKR_POCETNOSTANJE
        '
        Me.colKR_POCETNOSTANJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colKR_POCETNOSTANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKR_POCETNOSTANJE.DisplayFormat.FormatString = "n2"
        Me.colKR_POCETNOSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKR_POCETNOSTANJE.FieldName = "KR_POCETNOSTANJE"
        Me.colKR_POCETNOSTANJE.Name = "colKR_POCETNOSTANJE"
        Me.colKR_POCETNOSTANJE.OptionsColumn.AllowEdit = False
        Me.colKR_POCETNOSTANJE.OptionsColumn.AllowFocus = False
        Me.colKR_POCETNOSTANJE.Tag = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.colKR_POCETNOSTANJE.Visible = True
        Me.colKR_POCETNOSTANJE.VisibleIndex = 2
        Me.colKR_POCETNOSTANJE.Width = 100
        '
        'colPLO_IZNOSRATE
        '
        Me.colPLO_IZNOSRATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLO_IZNOSRATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLO_IZNOSRATE.DisplayFormat.FormatString = "n2"
        Me.colPLO_IZNOSRATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLO_IZNOSRATE.FieldName = "PLO_IZNOSRATE"
        Me.colPLO_IZNOSRATE.Name = "colPLO_IZNOSRATE"
        Me.colPLO_IZNOSRATE.OptionsColumn.AllowEdit = False
        Me.colPLO_IZNOSRATE.OptionsColumn.AllowFocus = False
        Me.colPLO_IZNOSRATE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLO_IZNOSRATE", "{0:n2}", New Decimal(CType({0, 0, 0, 0}, Integer())))})
        Me.colPLO_IZNOSRATE.Tag = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.colPLO_IZNOSRATE.Visible = True
        Me.colPLO_IZNOSRATE.VisibleIndex = 3
        Me.colPLO_IZNOSRATE.Width = 108
        '
        'colPLO_BROJRACUNA
        '
        Me.colPLO_BROJRACUNA.FieldName = "PLO_BROJRACUNA"
        Me.colPLO_BROJRACUNA.Name = "colPLO_BROJRACUNA"
        Me.colPLO_BROJRACUNA.OptionsColumn.AllowEdit = False
        Me.colPLO_BROJRACUNA.OptionsColumn.AllowFocus = False
        '
        'PanelDole
        '
        Me.PanelDole.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelDole.Controls.Add(Me.cePIODodatniPosto)
        Me.PanelDole.Controls.Add(Me.lblPIODodatni)
        Me.PanelDole.Controls.Add(Me.txtPIODodatniIznos)
        Me.PanelDole.Controls.Add(Me.cboVrstaIsplate)
        Me.PanelDole.Controls.Add(Me.lblVrstaIsplate)
        Me.PanelDole.Controls.Add(Me.txtPIOIznos)
        Me.PanelDole.Controls.Add(Me.txtOsnovicePoreza)
        Me.PanelDole.Controls.Add(Me.txtNeto)
        Me.PanelDole.Controls.Add(Me.lblNETO)
        Me.PanelDole.Controls.Add(Me.ceLicniOdbitak)
        Me.PanelDole.Controls.Add(Me.ceKoefLicnogOdbitka)
        Me.PanelDole.Controls.Add(Me.lblLicniOdbitak)
        Me.PanelDole.Controls.Add(Me.cePorezPosto)
        Me.PanelDole.Controls.Add(Me.ceDJERPosto)
        Me.PanelDole.Controls.Add(Me.lblPorez)
        Me.PanelDole.Controls.Add(Me.lblDJER)
        Me.PanelDole.Controls.Add(Me.txtDJERIznos)
        Me.PanelDole.Controls.Add(Me.txtPorezIznos)
        Me.PanelDole.Controls.Add(Me.ceNEZPosto)
        Me.PanelDole.Controls.Add(Me.lblNEZ)
        Me.PanelDole.Controls.Add(Me.txtNEZIznos)
        Me.PanelDole.Controls.Add(Me.ceZDRPosto)
        Me.PanelDole.Controls.Add(Me.cePIOPosto)
        Me.PanelDole.Controls.Add(Me.lblZDR)
        Me.PanelDole.Controls.Add(Me.txtZDRIznos)
        Me.PanelDole.Controls.Add(Me.lblPIO)
        Me.PanelDole.Controls.Add(Me.lblValuta)
        Me.PanelDole.Controls.Add(Me.lblPosto)
        Me.PanelDole.Location = New System.Drawing.Point(12, 353)
        Me.PanelDole.Name = "PanelDole"
        Me.PanelDole.Size = New System.Drawing.Size(433, 268)
        Me.PanelDole.TabIndex = 5
        '
        'cePIODodatniPosto
        '
        Me.cePIODodatniPosto.EnterMoveNextControl = True
        Me.cePIODodatniPosto.Location = New System.Drawing.Point(226, 128)
        Me.cePIODodatniPosto.Name = "cePIODodatniPosto"
        Me.cePIODodatniPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePIODodatniPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePIODodatniPosto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cePIODodatniPosto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cePIODodatniPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePIODodatniPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.cePIODodatniPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIODodatniPosto.Properties.EditFormat.FormatString = "n2"
        Me.cePIODodatniPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIODodatniPosto.Properties.Mask.EditMask = "n2"
        Me.cePIODodatniPosto.Properties.ReadOnly = True
        Me.cePIODodatniPosto.Size = New System.Drawing.Size(74, 20)
        Me.cePIODodatniPosto.TabIndex = 15
        Me.cePIODodatniPosto.TabStop = False
        '
        'lblPIODodatni
        '
        Me.lblPIODodatni.Location = New System.Drawing.Point(14, 131)
        Me.lblPIODodatni.Name = "lblPIODodatni"
        Me.lblPIODodatni.Size = New System.Drawing.Size(65, 13)
        Me.lblPIODodatni.TabIndex = 14
        Me.lblPIODodatni.Text = "lblPIODodatni"
        '
        'txtPIODodatniIznos
        '
        Me.txtPIODodatniIznos.EnterMoveNextControl = True
        Me.txtPIODodatniIznos.Location = New System.Drawing.Point(306, 128)
        Me.txtPIODodatniIznos.Name = "txtPIODodatniIznos"
        Me.txtPIODodatniIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPIODodatniIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPIODodatniIznos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPIODodatniIznos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPIODodatniIznos.Properties.ReadOnly = True
        Me.txtPIODodatniIznos.Size = New System.Drawing.Size(116, 20)
        Me.txtPIODodatniIznos.TabIndex = 16
        Me.txtPIODodatniIznos.TabStop = False
        '
        'cboVrstaIsplate
        '
        Me.cboVrstaIsplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVrstaIsplate.EnterMoveNextControl = True
        Me.cboVrstaIsplate.Location = New System.Drawing.Point(151, 231)
        Me.cboVrstaIsplate.Name = "cboVrstaIsplate"
        Me.cboVrstaIsplate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaIsplate.Properties.DropDownRows = 13
        Me.cboVrstaIsplate.Size = New System.Drawing.Size(271, 20)
        Me.cboVrstaIsplate.TabIndex = 27
        '
        'lblVrstaIsplate
        '
        Me.lblVrstaIsplate.Location = New System.Drawing.Point(15, 233)
        Me.lblVrstaIsplate.Name = "lblVrstaIsplate"
        Me.lblVrstaIsplate.Size = New System.Drawing.Size(68, 13)
        Me.lblVrstaIsplate.TabIndex = 26
        Me.lblVrstaIsplate.Text = "lblVrstaIsplate"
        '
        'txtPIOIznos
        '
        Me.txtPIOIznos.EnterMoveNextControl = True
        Me.txtPIOIznos.Location = New System.Drawing.Point(306, 24)
        Me.txtPIOIznos.Name = "txtPIOIznos"
        Me.txtPIOIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPIOIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPIOIznos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPIOIznos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPIOIznos.Properties.ReadOnly = True
        Me.txtPIOIznos.Size = New System.Drawing.Size(116, 20)
        Me.txtPIOIznos.TabIndex = 4
        Me.txtPIOIznos.TabStop = False
        '
        'txtOsnovicePoreza
        '
        Me.txtOsnovicePoreza.EnterMoveNextControl = True
        Me.txtOsnovicePoreza.Location = New System.Drawing.Point(306, 153)
        Me.txtOsnovicePoreza.Name = "txtOsnovicePoreza"
        Me.txtOsnovicePoreza.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOsnovicePoreza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtOsnovicePoreza.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtOsnovicePoreza.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtOsnovicePoreza.Properties.ReadOnly = True
        Me.txtOsnovicePoreza.Size = New System.Drawing.Size(116, 20)
        Me.txtOsnovicePoreza.TabIndex = 20
        Me.txtOsnovicePoreza.TabStop = False
        '
        'txtNeto
        '
        Me.txtNeto.EnterMoveNextControl = True
        Me.txtNeto.Location = New System.Drawing.Point(306, 205)
        Me.txtNeto.Name = "txtNeto"
        Me.txtNeto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNeto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNeto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtNeto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtNeto.Size = New System.Drawing.Size(116, 20)
        Me.txtNeto.TabIndex = 25
        '
        'lblNETO
        '
        Me.lblNETO.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNETO.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNETO.Appearance.Options.UseFont = True
        Me.lblNETO.Appearance.Options.UseForeColor = True
        Me.lblNETO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNETO.Location = New System.Drawing.Point(14, 208)
        Me.lblNETO.Name = "lblNETO"
        Me.lblNETO.Size = New System.Drawing.Size(37, 13)
        Me.lblNETO.TabIndex = 24
        Me.lblNETO.Text = "lblNETO"
        '
        'ceLicniOdbitak
        '
        Me.ceLicniOdbitak.EnterMoveNextControl = True
        Me.ceLicniOdbitak.Location = New System.Drawing.Point(226, 153)
        Me.ceLicniOdbitak.Name = "ceLicniOdbitak"
        Me.ceLicniOdbitak.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceLicniOdbitak.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceLicniOdbitak.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceLicniOdbitak.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceLicniOdbitak.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceLicniOdbitak.Properties.DisplayFormat.FormatString = "n2"
        Me.ceLicniOdbitak.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceLicniOdbitak.Properties.EditFormat.FormatString = "n2"
        Me.ceLicniOdbitak.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceLicniOdbitak.Properties.Mask.EditMask = "n2"
        Me.ceLicniOdbitak.Properties.ReadOnly = True
        Me.ceLicniOdbitak.Size = New System.Drawing.Size(74, 20)
        Me.ceLicniOdbitak.TabIndex = 19
        Me.ceLicniOdbitak.TabStop = False
        '
        'ceKoefLicnogOdbitka
        '
        Me.ceKoefLicnogOdbitka.EnterMoveNextControl = True
        Me.ceKoefLicnogOdbitka.Location = New System.Drawing.Point(151, 153)
        Me.ceKoefLicnogOdbitka.Name = "ceKoefLicnogOdbitka"
        Me.ceKoefLicnogOdbitka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKoefLicnogOdbitka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKoefLicnogOdbitka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKoefLicnogOdbitka.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKoefLicnogOdbitka.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoefLicnogOdbitka.Properties.EditFormat.FormatString = "n2"
        Me.ceKoefLicnogOdbitka.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKoefLicnogOdbitka.Properties.Mask.EditMask = "n2"
        Me.ceKoefLicnogOdbitka.Size = New System.Drawing.Size(63, 20)
        Me.ceKoefLicnogOdbitka.TabIndex = 18
        '
        'lblLicniOdbitak
        '
        Me.lblLicniOdbitak.Location = New System.Drawing.Point(14, 156)
        Me.lblLicniOdbitak.Name = "lblLicniOdbitak"
        Me.lblLicniOdbitak.Size = New System.Drawing.Size(67, 13)
        Me.lblLicniOdbitak.TabIndex = 17
        Me.lblLicniOdbitak.Text = "lblLicniOdbitak"
        '
        'cePorezPosto
        '
        Me.cePorezPosto.EnterMoveNextControl = True
        Me.cePorezPosto.Location = New System.Drawing.Point(226, 179)
        Me.cePorezPosto.Name = "cePorezPosto"
        Me.cePorezPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePorezPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePorezPosto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cePorezPosto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cePorezPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePorezPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.cePorezPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorezPosto.Properties.EditFormat.FormatString = "n2"
        Me.cePorezPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorezPosto.Properties.Mask.EditMask = "n2"
        Me.cePorezPosto.Size = New System.Drawing.Size(74, 20)
        Me.cePorezPosto.TabIndex = 22
        '
        'ceDJERPosto
        '
        Me.ceDJERPosto.EnterMoveNextControl = True
        Me.ceDJERPosto.Location = New System.Drawing.Point(226, 102)
        Me.ceDJERPosto.Name = "ceDJERPosto"
        Me.ceDJERPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDJERPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDJERPosto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceDJERPosto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceDJERPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceDJERPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDJERPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDJERPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceDJERPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDJERPosto.Properties.Mask.EditMask = "n2"
        Me.ceDJERPosto.Properties.ReadOnly = True
        Me.ceDJERPosto.Size = New System.Drawing.Size(74, 20)
        Me.ceDJERPosto.TabIndex = 12
        Me.ceDJERPosto.TabStop = False
        '
        'lblPorez
        '
        Me.lblPorez.Location = New System.Drawing.Point(14, 182)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(37, 13)
        Me.lblPorez.TabIndex = 21
        Me.lblPorez.Text = "lblPorez"
        '
        'lblDJER
        '
        Me.lblDJER.Location = New System.Drawing.Point(14, 105)
        Me.lblDJER.Name = "lblDJER"
        Me.lblDJER.Size = New System.Drawing.Size(35, 13)
        Me.lblDJER.TabIndex = 11
        Me.lblDJER.Text = "lblDJER"
        '
        'txtDJERIznos
        '
        Me.txtDJERIznos.EnterMoveNextControl = True
        Me.txtDJERIznos.Location = New System.Drawing.Point(306, 102)
        Me.txtDJERIznos.Name = "txtDJERIznos"
        Me.txtDJERIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDJERIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDJERIznos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtDJERIznos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtDJERIznos.Properties.ReadOnly = True
        Me.txtDJERIznos.Size = New System.Drawing.Size(116, 20)
        Me.txtDJERIznos.TabIndex = 13
        Me.txtDJERIznos.TabStop = False
        '
        'txtPorezIznos
        '
        Me.txtPorezIznos.EnterMoveNextControl = True
        Me.txtPorezIznos.Location = New System.Drawing.Point(306, 179)
        Me.txtPorezIznos.Name = "txtPorezIznos"
        Me.txtPorezIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezIznos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPorezIznos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPorezIznos.Properties.ReadOnly = True
        Me.txtPorezIznos.Size = New System.Drawing.Size(116, 20)
        Me.txtPorezIznos.TabIndex = 23
        Me.txtPorezIznos.TabStop = False
        '
        'ceNEZPosto
        '
        Me.ceNEZPosto.EnterMoveNextControl = True
        Me.ceNEZPosto.Location = New System.Drawing.Point(226, 76)
        Me.ceNEZPosto.Name = "ceNEZPosto"
        Me.ceNEZPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNEZPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNEZPosto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceNEZPosto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceNEZPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNEZPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNEZPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNEZPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceNEZPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNEZPosto.Properties.Mask.EditMask = "n2"
        Me.ceNEZPosto.Properties.ReadOnly = True
        Me.ceNEZPosto.Size = New System.Drawing.Size(74, 20)
        Me.ceNEZPosto.TabIndex = 9
        Me.ceNEZPosto.TabStop = False
        '
        'lblNEZ
        '
        Me.lblNEZ.Location = New System.Drawing.Point(14, 79)
        Me.lblNEZ.Name = "lblNEZ"
        Me.lblNEZ.Size = New System.Drawing.Size(29, 13)
        Me.lblNEZ.TabIndex = 8
        Me.lblNEZ.Text = "lblNEZ"
        '
        'txtNEZIznos
        '
        Me.txtNEZIznos.EnterMoveNextControl = True
        Me.txtNEZIznos.Location = New System.Drawing.Point(306, 76)
        Me.txtNEZIznos.Name = "txtNEZIznos"
        Me.txtNEZIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNEZIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNEZIznos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtNEZIznos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtNEZIznos.Properties.ReadOnly = True
        Me.txtNEZIznos.Size = New System.Drawing.Size(116, 20)
        Me.txtNEZIznos.TabIndex = 10
        Me.txtNEZIznos.TabStop = False
        '
        'ceZDRPosto
        '
        Me.ceZDRPosto.EnterMoveNextControl = True
        Me.ceZDRPosto.Location = New System.Drawing.Point(226, 50)
        Me.ceZDRPosto.Name = "ceZDRPosto"
        Me.ceZDRPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceZDRPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceZDRPosto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceZDRPosto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceZDRPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceZDRPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceZDRPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZDRPosto.Properties.EditFormat.FormatString = "n2"
        Me.ceZDRPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceZDRPosto.Properties.Mask.EditMask = "n2"
        Me.ceZDRPosto.Properties.ReadOnly = True
        Me.ceZDRPosto.Size = New System.Drawing.Size(74, 20)
        Me.ceZDRPosto.TabIndex = 6
        Me.ceZDRPosto.TabStop = False
        '
        'cePIOPosto
        '
        Me.cePIOPosto.EnterMoveNextControl = True
        Me.cePIOPosto.Location = New System.Drawing.Point(226, 24)
        Me.cePIOPosto.Name = "cePIOPosto"
        Me.cePIOPosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePIOPosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePIOPosto.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cePIOPosto.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cePIOPosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePIOPosto.Properties.DisplayFormat.FormatString = "n2"
        Me.cePIOPosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOPosto.Properties.EditFormat.FormatString = "n2"
        Me.cePIOPosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePIOPosto.Properties.Mask.EditMask = "n2"
        Me.cePIOPosto.Properties.ReadOnly = True
        Me.cePIOPosto.Size = New System.Drawing.Size(74, 20)
        Me.cePIOPosto.TabIndex = 3
        Me.cePIOPosto.TabStop = False
        '
        'lblZDR
        '
        Me.lblZDR.Location = New System.Drawing.Point(14, 53)
        Me.lblZDR.Name = "lblZDR"
        Me.lblZDR.Size = New System.Drawing.Size(30, 13)
        Me.lblZDR.TabIndex = 5
        Me.lblZDR.Text = "lblZDR"
        '
        'txtZDRIznos
        '
        Me.txtZDRIznos.EnterMoveNextControl = True
        Me.txtZDRIznos.Location = New System.Drawing.Point(306, 50)
        Me.txtZDRIznos.Name = "txtZDRIznos"
        Me.txtZDRIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtZDRIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtZDRIznos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtZDRIznos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtZDRIznos.Properties.ReadOnly = True
        Me.txtZDRIznos.Size = New System.Drawing.Size(116, 20)
        Me.txtZDRIznos.TabIndex = 7
        Me.txtZDRIznos.TabStop = False
        '
        'lblPIO
        '
        Me.lblPIO.Location = New System.Drawing.Point(14, 27)
        Me.lblPIO.Name = "lblPIO"
        Me.lblPIO.Size = New System.Drawing.Size(28, 13)
        Me.lblPIO.TabIndex = 2
        Me.lblPIO.Text = "lblPIO"
        '
        'lblValuta
        '
        Me.lblValuta.Appearance.Options.UseTextOptions = True
        Me.lblValuta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblValuta.Location = New System.Drawing.Point(358, 5)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 1
        Me.lblValuta.Text = "lblValuta"
        '
        'lblPosto
        '
        Me.lblPosto.Location = New System.Drawing.Point(266, 5)
        Me.lblPosto.Name = "lblPosto"
        Me.lblPosto.Size = New System.Drawing.Size(11, 13)
        Me.lblPosto.TabIndex = 0
        Me.lblPosto.Text = "%"
        '
        'GCCOsnovice
        '
        Me.GCCOsnovice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCCOsnovice.Location = New System.Drawing.Point(12, 115)
        Me.GCCOsnovice.MainView = Me.GViewOsnovice
        Me.GCCOsnovice.Name = "GCCOsnovice"
        Me.GCCOsnovice.Size = New System.Drawing.Size(433, 200)
        Me.GCCOsnovice.TabIndex = 2
        Me.GCCOsnovice.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewOsnovice})
        '
        'GViewOsnovice
        '
        Me.GViewOsnovice.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colPLS_ID, Me.colPLOS_ID, Me.colPLSO_VRSTA, Me.colPLSO_NAZIV, Me.colPLSO_SATI, Me.colPLSO_STOPA, Me.colPLSO_IZNOS, Me.colPLOS_MINULI, Me.colPLOS_STIM, Me.colPLOS_VRSTA, Me.colPLOS_TIP})
        Me.GViewOsnovice.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewOsnovice.GridControl = Me.GCCOsnovice
        Me.GViewOsnovice.Name = "GViewOsnovice"
        Me.GViewOsnovice.OptionsBehavior.Editable = False
        Me.GViewOsnovice.OptionsCustomization.AllowColumnMoving = False
        Me.GViewOsnovice.OptionsCustomization.AllowFilter = False
        Me.GViewOsnovice.OptionsCustomization.AllowGroup = False
        Me.GViewOsnovice.OptionsMenu.EnableColumnMenu = False
        Me.GViewOsnovice.OptionsMenu.EnableFooterMenu = False
        Me.GViewOsnovice.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewOsnovice.OptionsNavigation.UseTabKey = False
        Me.GViewOsnovice.OptionsView.ShowFooter = True
        Me.GViewOsnovice.OptionsView.ShowGroupPanel = False
        Me.GViewOsnovice.OptionsView.ShowIndicator = False
        Me.GViewOsnovice.OptionsView.ShowViewCaption = True
        Me.GViewOsnovice.ViewCaption = "osnovecE"
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        '
        'colPLS_ID
        '
        Me.colPLS_ID.FieldName = "PLS_ID"
        Me.colPLS_ID.Name = "colPLS_ID"
        Me.colPLS_ID.OptionsColumn.AllowEdit = False
        Me.colPLS_ID.OptionsColumn.AllowFocus = False
        '
        'colPLOS_ID
        '
        Me.colPLOS_ID.FieldName = "PLOS_ID"
        Me.colPLOS_ID.Name = "colPLOS_ID"
        Me.colPLOS_ID.OptionsColumn.AllowEdit = False
        Me.colPLOS_ID.OptionsColumn.AllowFocus = False
        '
        'colPLSO_VRSTA
        '
        Me.colPLSO_VRSTA.FieldName = "PLSO_VRSTA"
        Me.colPLSO_VRSTA.Name = "colPLSO_VRSTA"
        Me.colPLSO_VRSTA.OptionsColumn.AllowEdit = False
        Me.colPLSO_VRSTA.OptionsColumn.AllowFocus = False
        '
        'colPLSO_NAZIV
        '
        Me.colPLSO_NAZIV.FieldName = "PLSO_NAZIV"
        Me.colPLSO_NAZIV.Name = "colPLSO_NAZIV"
        Me.colPLSO_NAZIV.OptionsColumn.AllowEdit = False
        Me.colPLSO_NAZIV.OptionsColumn.AllowFocus = False
        Me.colPLSO_NAZIV.Visible = True
        Me.colPLSO_NAZIV.VisibleIndex = 0
        '
        'colPLSO_SATI
        '
        Me.colPLSO_SATI.AppearanceCell.Options.UseTextOptions = True
        Me.colPLSO_SATI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLSO_SATI.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLSO_SATI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLSO_SATI.DisplayFormat.FormatString = "n2"
        Me.colPLSO_SATI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLSO_SATI.FieldName = "PLSO_SATI"
        Me.colPLSO_SATI.Name = "colPLSO_SATI"
        Me.colPLSO_SATI.OptionsColumn.AllowEdit = False
        Me.colPLSO_SATI.OptionsColumn.AllowFocus = False
        Me.colPLSO_SATI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLSO_SATI", "{0:n2}", New Decimal(CType({0, 0, 0, 0}, Integer())))})
        Me.colPLSO_SATI.Tag = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.colPLSO_SATI.Visible = True
        Me.colPLSO_SATI.VisibleIndex = 1
        '
        'colPLSO_STOPA
        '
        Me.colPLSO_STOPA.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLSO_STOPA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLSO_STOPA.DisplayFormat.FormatString = "n2"
        Me.colPLSO_STOPA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLSO_STOPA.FieldName = "PLSO_STOPA"
        Me.colPLSO_STOPA.Name = "colPLSO_STOPA"
        Me.colPLSO_STOPA.OptionsColumn.AllowEdit = False
        Me.colPLSO_STOPA.OptionsColumn.AllowFocus = False
        Me.colPLSO_STOPA.Visible = True
        Me.colPLSO_STOPA.VisibleIndex = 2
        '
        'colPLSO_IZNOS
        '
        Me.colPLSO_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLSO_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLSO_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLSO_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLSO_IZNOS.FieldName = "PLSO_IZNOS"
        Me.colPLSO_IZNOS.Name = "colPLSO_IZNOS"
        Me.colPLSO_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLSO_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLSO_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLSO_IZNOS", "{0:n2}", New Decimal(CType({0, 0, 0, 0}, Integer())))})
        Me.colPLSO_IZNOS.Tag = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.colPLSO_IZNOS.Visible = True
        Me.colPLSO_IZNOS.VisibleIndex = 3
        '
        'colPLOS_MINULI
        '
        Me.colPLOS_MINULI.FieldName = "PLOS_MINULI"
        Me.colPLOS_MINULI.Name = "colPLOS_MINULI"
        Me.colPLOS_MINULI.OptionsColumn.AllowEdit = False
        Me.colPLOS_MINULI.OptionsColumn.AllowFocus = False
        '
        'colPLOS_STIM
        '
        Me.colPLOS_STIM.FieldName = "PLOS_STIM"
        Me.colPLOS_STIM.Name = "colPLOS_STIM"
        Me.colPLOS_STIM.OptionsColumn.AllowEdit = False
        Me.colPLOS_STIM.OptionsColumn.AllowFocus = False
        '
        'colPLOS_VRSTA
        '
        Me.colPLOS_VRSTA.FieldName = "PLOS_VRSTA"
        Me.colPLOS_VRSTA.Name = "colPLOS_VRSTA"
        Me.colPLOS_VRSTA.OptionsColumn.AllowEdit = False
        Me.colPLOS_VRSTA.OptionsColumn.AllowFocus = False
        '
        'colPLOS_TIP
        '
        Me.colPLOS_TIP.FieldName = "PLOS_TIP"
        Me.colPLOS_TIP.Name = "colPLOS_TIP"
        Me.colPLOS_TIP.OptionsColumn.AllowEdit = False
        Me.colPLOS_TIP.OptionsColumn.AllowFocus = False
        '
        'btnOtkaziRadnik
        '
        Me.btnOtkaziRadnik.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziRadnik.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkaziRadnik.Location = New System.Drawing.Point(705, 599)
        Me.btnOtkaziRadnik.Name = "btnOtkaziRadnik"
        Me.btnOtkaziRadnik.Size = New System.Drawing.Size(93, 26)
        Me.btnOtkaziRadnik.TabIndex = 15
        Me.btnOtkaziRadnik.Text = "otkazI"
        '
        'GCCDodaci
        '
        Me.GCCDodaci.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCCDodaci.Location = New System.Drawing.Point(451, 353)
        Me.GCCDodaci.MainView = Me.GViewDodaci
        Me.GCCDodaci.Name = "GCCDodaci"
        Me.GCCDodaci.Size = New System.Drawing.Size(446, 182)
        Me.GCCDodaci.TabIndex = 9
        Me.GCCDodaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewDodaci})
        '
        'GViewDodaci
        '
        Me.GViewDodaci.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDodaci, Me.colPLS_IDDodaci, Me.colPLD_ID, Me.colPLSD_NAZIV, Me.colPLSD_IZNOS})
        Me.GViewDodaci.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewDodaci.GridControl = Me.GCCDodaci
        Me.GViewDodaci.Name = "GViewDodaci"
        Me.GViewDodaci.OptionsCustomization.AllowColumnMoving = False
        Me.GViewDodaci.OptionsCustomization.AllowColumnResizing = False
        Me.GViewDodaci.OptionsCustomization.AllowFilter = False
        Me.GViewDodaci.OptionsCustomization.AllowGroup = False
        Me.GViewDodaci.OptionsMenu.EnableColumnMenu = False
        Me.GViewDodaci.OptionsMenu.EnableFooterMenu = False
        Me.GViewDodaci.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewDodaci.OptionsNavigation.UseTabKey = False
        Me.GViewDodaci.OptionsView.ShowFooter = True
        Me.GViewDodaci.OptionsView.ShowGroupPanel = False
        Me.GViewDodaci.OptionsView.ShowIndicator = False
        Me.GViewDodaci.OptionsView.ShowViewCaption = True
        Me.GViewDodaci.ViewCaption = "dodaciI"
        '
        'colIDDodaci
        '
        Me.colIDDodaci.FieldName = "ID"
        Me.colIDDodaci.Name = "colIDDodaci"
        Me.colIDDodaci.OptionsColumn.AllowEdit = False
        Me.colIDDodaci.OptionsColumn.AllowFocus = False
        '
        'colPLS_IDDodaci
        '
        Me.colPLS_IDDodaci.FieldName = "PLS_ID"
        Me.colPLS_IDDodaci.Name = "colPLS_IDDodaci"
        Me.colPLS_IDDodaci.OptionsColumn.AllowEdit = False
        Me.colPLS_IDDodaci.OptionsColumn.AllowFocus = False
        '
        'colPLD_ID
        '
        Me.colPLD_ID.FieldName = "PLD_ID"
        Me.colPLD_ID.Name = "colPLD_ID"
        Me.colPLD_ID.OptionsColumn.AllowEdit = False
        Me.colPLD_ID.OptionsColumn.AllowFocus = False
        '
        'colPLSD_NAZIV
        '
        Me.colPLSD_NAZIV.FieldName = "PLSD_NAZIV"
        Me.colPLSD_NAZIV.Name = "colPLSD_NAZIV"
        Me.colPLSD_NAZIV.OptionsColumn.AllowEdit = False
        Me.colPLSD_NAZIV.OptionsColumn.AllowFocus = False
        Me.colPLSD_NAZIV.Visible = True
        Me.colPLSD_NAZIV.VisibleIndex = 0
        Me.colPLSD_NAZIV.Width = 170
        '
        'colPLSD_IZNOS
        '
        Me.colPLSD_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLSD_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLSD_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLSD_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLSD_IZNOS.FieldName = "PLSD_IZNOS"
        Me.colPLSD_IZNOS.Name = "colPLSD_IZNOS"
        Me.colPLSD_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLSD_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLSD_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLSD_IZNOS", "{0:n2}", New Decimal(CType({0, 0, 0, 0}, Integer())))})
        Me.colPLSD_IZNOS.Tag = New Decimal(CType({0, 0, 0, 0}, Integer()))
        Me.colPLSD_IZNOS.Visible = True
        Me.colPLSD_IZNOS.VisibleIndex = 1
        '
        'lblPLS_RADNIK
        '
        Me.lblPLS_RADNIK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPLS_RADNIK.Appearance.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPLS_RADNIK.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPLS_RADNIK.Appearance.Options.UseFont = True
        Me.lblPLS_RADNIK.Appearance.Options.UseForeColor = True
        Me.lblPLS_RADNIK.Appearance.Options.UseTextOptions = True
        Me.lblPLS_RADNIK.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPLS_RADNIK.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPLS_RADNIK.LineColor = System.Drawing.Color.White
        Me.lblPLS_RADNIK.Location = New System.Drawing.Point(12, 12)
        Me.lblPLS_RADNIK.MinimumSize = New System.Drawing.Size(0, 24)
        Me.lblPLS_RADNIK.Name = "lblPLS_RADNIK"
        Me.lblPLS_RADNIK.Size = New System.Drawing.Size(885, 24)
        Me.lblPLS_RADNIK.TabIndex = 0
        Me.lblPLS_RADNIK.Text = "Radnik"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.lblKoeficijnet)
        Me.PanelControl1.Controls.Add(Me.lblMinuli)
        Me.PanelControl1.Controls.Add(Me.ceMinuliKoef)
        Me.PanelControl1.Controls.Add(Me.ceMinuliGod)
        Me.PanelControl1.Controls.Add(Me.ceDodatniKoef)
        Me.PanelControl1.Controls.Add(Me.ceKoeficijent)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 42)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(433, 67)
        Me.PanelControl1.TabIndex = 1
        '
        'lblCash
        '
        Me.lblCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCash.Location = New System.Drawing.Point(705, 576)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(34, 13)
        Me.lblCash.TabIndex = 12
        Me.lblCash.Text = "lblCash"
        '
        'GCOsnovice
        '
        Me.GCOsnovice.Controls.Add(Me.btnPreracunNefinansijskiPraviBruto)
        Me.GCOsnovice.Controls.Add(Me.txtBrojRacuna)
        Me.GCOsnovice.Controls.Add(Me.lblBrojRacuna)
        Me.GCOsnovice.Controls.Add(Me.btnPreracunNefinansijski)
        Me.GCOsnovice.Controls.Add(Me.txtPozivNaBroj)
        Me.GCOsnovice.Controls.Add(Me.lblPozivNaBroj)
        Me.GCOsnovice.Controls.Add(Me.txtNazivOsnovice)
        Me.GCOsnovice.Controls.Add(Me.lblNazivOsnovice)
        Me.GCOsnovice.Controls.Add(Me.ceStopa_ili_Iznos)
        Me.GCOsnovice.Controls.Add(Me.lblStopa_ili_Iznos)
        Me.GCOsnovice.Controls.Add(Me.ceSati)
        Me.GCOsnovice.Controls.Add(Me.lblSati)
        Me.GCOsnovice.Controls.Add(Me.btnSnimiOsnovice)
        Me.GCOsnovice.Controls.Add(Me.btnOtkaziOsnovice)
        Me.GCOsnovice.Controls.Add(Me.LookUpOsnovice)
        Me.GCOsnovice.Location = New System.Drawing.Point(140, 250)
        Me.GCOsnovice.Name = "GCOsnovice"
        Me.GCOsnovice.Size = New System.Drawing.Size(342, 226)
        Me.GCOsnovice.TabIndex = 16
        Me.GCOsnovice.Text = "GCOsnovice"
        Me.GCOsnovice.Visible = False
        '
        'btnPreracunNefinansijskiPraviBruto
        '
        Me.btnPreracunNefinansijskiPraviBruto.Location = New System.Drawing.Point(299, 112)
        Me.btnPreracunNefinansijskiPraviBruto.Name = "btnPreracunNefinansijskiPraviBruto"
        Me.btnPreracunNefinansijskiPraviBruto.Size = New System.Drawing.Size(29, 20)
        Me.btnPreracunNefinansijskiPraviBruto.TabIndex = 14
        Me.btnPreracunNefinansijskiPraviBruto.Text = "**"
        Me.btnPreracunNefinansijskiPraviBruto.Visible = False
        '
        'txtBrojRacuna
        '
        Me.txtBrojRacuna.EnterMoveNextControl = True
        Me.txtBrojRacuna.Location = New System.Drawing.Point(160, 164)
        Me.txtBrojRacuna.Name = "txtBrojRacuna"
        Me.txtBrojRacuna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojRacuna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojRacuna.Properties.MaxLength = 16
        Me.txtBrojRacuna.Size = New System.Drawing.Size(162, 20)
        Me.txtBrojRacuna.TabIndex = 10
        Me.txtBrojRacuna.Visible = False
        '
        'lblBrojRacuna
        '
        Me.lblBrojRacuna.Location = New System.Drawing.Point(28, 167)
        Me.lblBrojRacuna.Name = "lblBrojRacuna"
        Me.lblBrojRacuna.Size = New System.Drawing.Size(65, 13)
        Me.lblBrojRacuna.TabIndex = 9
        Me.lblBrojRacuna.Text = "lblBrojRacuna"
        Me.lblBrojRacuna.Visible = False
        '
        'btnPreracunNefinansijski
        '
        Me.btnPreracunNefinansijski.Location = New System.Drawing.Point(264, 112)
        Me.btnPreracunNefinansijski.Name = "btnPreracunNefinansijski"
        Me.btnPreracunNefinansijski.Size = New System.Drawing.Size(29, 20)
        Me.btnPreracunNefinansijski.TabIndex = 13
        Me.btnPreracunNefinansijski.Text = "*"
        Me.btnPreracunNefinansijski.Visible = False
        '
        'txtPozivNaBroj
        '
        Me.txtPozivNaBroj.EnterMoveNextControl = True
        Me.txtPozivNaBroj.Location = New System.Drawing.Point(160, 138)
        Me.txtPozivNaBroj.Name = "txtPozivNaBroj"
        Me.txtPozivNaBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPozivNaBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPozivNaBroj.Size = New System.Drawing.Size(162, 20)
        Me.txtPozivNaBroj.TabIndex = 8
        Me.txtPozivNaBroj.Visible = False
        '
        'lblPozivNaBroj
        '
        Me.lblPozivNaBroj.Location = New System.Drawing.Point(28, 141)
        Me.lblPozivNaBroj.Name = "lblPozivNaBroj"
        Me.lblPozivNaBroj.Size = New System.Drawing.Size(67, 13)
        Me.lblPozivNaBroj.TabIndex = 7
        Me.lblPozivNaBroj.Text = "lblPozivNaBroj"
        Me.lblPozivNaBroj.Visible = False
        '
        'txtNazivOsnovice
        '
        Me.txtNazivOsnovice.EnterMoveNextControl = True
        Me.txtNazivOsnovice.Location = New System.Drawing.Point(111, 60)
        Me.txtNazivOsnovice.Name = "txtNazivOsnovice"
        Me.txtNazivOsnovice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNazivOsnovice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNazivOsnovice.Size = New System.Drawing.Size(211, 20)
        Me.txtNazivOsnovice.TabIndex = 2
        '
        'lblNazivOsnovice
        '
        Me.lblNazivOsnovice.Location = New System.Drawing.Point(28, 63)
        Me.lblNazivOsnovice.Name = "lblNazivOsnovice"
        Me.lblNazivOsnovice.Size = New System.Drawing.Size(80, 13)
        Me.lblNazivOsnovice.TabIndex = 1
        Me.lblNazivOsnovice.Text = "lblNazivOsnovice"
        '
        'ceStopa_ili_Iznos
        '
        Me.ceStopa_ili_Iznos.EnterMoveNextControl = True
        Me.ceStopa_ili_Iznos.Location = New System.Drawing.Point(160, 112)
        Me.ceStopa_ili_Iznos.Name = "ceStopa_ili_Iznos"
        Me.ceStopa_ili_Iznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStopa_ili_Iznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStopa_ili_Iznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStopa_ili_Iznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceStopa_ili_Iznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStopa_ili_Iznos.Properties.EditFormat.FormatString = "n2"
        Me.ceStopa_ili_Iznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStopa_ili_Iznos.Properties.Mask.EditMask = "n2"
        Me.ceStopa_ili_Iznos.Size = New System.Drawing.Size(98, 20)
        Me.ceStopa_ili_Iznos.TabIndex = 6
        Me.ceStopa_ili_Iznos.Visible = False
        '
        'lblStopa_ili_Iznos
        '
        Me.lblStopa_ili_Iznos.Location = New System.Drawing.Point(28, 115)
        Me.lblStopa_ili_Iznos.Name = "lblStopa_ili_Iznos"
        Me.lblStopa_ili_Iznos.Size = New System.Drawing.Size(82, 13)
        Me.lblStopa_ili_Iznos.TabIndex = 5
        Me.lblStopa_ili_Iznos.Text = "lblStopa_ili_Iznos"
        Me.lblStopa_ili_Iznos.Visible = False
        '
        'ceSati
        '
        Me.ceSati.EnterMoveNextControl = True
        Me.ceSati.Location = New System.Drawing.Point(160, 86)
        Me.ceSati.Name = "ceSati"
        Me.ceSati.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceSati.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceSati.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceSati.Properties.DisplayFormat.FormatString = "n2"
        Me.ceSati.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSati.Properties.EditFormat.FormatString = "n2"
        Me.ceSati.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSati.Properties.Mask.EditMask = "n2"
        Me.ceSati.Size = New System.Drawing.Size(98, 20)
        Me.ceSati.TabIndex = 4
        Me.ceSati.Visible = False
        '
        'lblSati
        '
        Me.lblSati.Location = New System.Drawing.Point(28, 89)
        Me.lblSati.Name = "lblSati"
        Me.lblSati.Size = New System.Drawing.Size(28, 13)
        Me.lblSati.TabIndex = 3
        Me.lblSati.Text = "lblSati"
        Me.lblSati.Visible = False
        '
        'btnSnimiOsnovice
        '
        Me.btnSnimiOsnovice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiOsnovice.Location = New System.Drawing.Point(244, 195)
        Me.btnSnimiOsnovice.Name = "btnSnimiOsnovice"
        Me.btnSnimiOsnovice.Size = New System.Drawing.Size(93, 26)
        Me.btnSnimiOsnovice.TabIndex = 11
        Me.btnSnimiOsnovice.Text = "snimI"
        '
        'btnOtkaziOsnovice
        '
        Me.btnOtkaziOsnovice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziOsnovice.Location = New System.Drawing.Point(5, 195)
        Me.btnOtkaziOsnovice.Name = "btnOtkaziOsnovice"
        Me.btnOtkaziOsnovice.Size = New System.Drawing.Size(93, 26)
        Me.btnOtkaziOsnovice.TabIndex = 12
        Me.btnOtkaziOsnovice.Text = "otkazI"
        '
        'LookUpOsnovice
        '
        Me.LookUpOsnovice.EnterMoveNextControl = True
        Me.LookUpOsnovice.Location = New System.Drawing.Point(28, 34)
        Me.LookUpOsnovice.Name = "LookUpOsnovice"
        Me.LookUpOsnovice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpOsnovice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpOsnovice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpOsnovice.Properties.DropDownRows = 10
        Me.LookUpOsnovice.Properties.ImmediatePopup = True
        Me.LookUpOsnovice.Properties.NullText = ""
        Me.LookUpOsnovice.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpOsnovice.Properties.ShowFooter = False
        Me.LookUpOsnovice.Properties.ShowHeader = False
        Me.LookUpOsnovice.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpOsnovice.Size = New System.Drawing.Size(294, 20)
        Me.LookUpOsnovice.TabIndex = 0
        '
        'ObracunPlataSingleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkaziRadnik
        Me.ClientSize = New System.Drawing.Size(909, 637)
        Me.Controls.Add(Me.GCOsnovice)
        Me.Controls.Add(Me.lblCash)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.lblPLS_RADNIK)
        Me.Controls.Add(Me.GCCOsnovice)
        Me.Controls.Add(Me.btnSnimiRadnik)
        Me.Controls.Add(Me.btnOtkaziRadnik)
        Me.Controls.Add(Me.txtCash)
        Me.Controls.Add(Me.GCCDodaci)
        Me.Controls.Add(Me.btnIzmjeniObustavu)
        Me.Controls.Add(Me.btnNoviDodatak)
        Me.Controls.Add(Me.btnNovaObustava)
        Me.Controls.Add(Me.btnIzmjeniDodatak)
        Me.Controls.Add(Me.GCCObustave)
        Me.Controls.Add(Me.PanelDole)
        Me.Controls.Add(Me.btnNovaOsnovica)
        Me.Controls.Add(Me.btnIzmjeniOsnovicu)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("ObracunPlataSingleForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "ObracunPlataSingleForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObracunPlataSingleForm"
        CType(Me.txtCash.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKoeficijent.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDodatniKoef.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMinuliGod.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMinuliKoef.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCObustave, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewObustave, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelDole, ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDole.ResumeLayout(False)
        Me.PanelDole.PerformLayout()
        CType(Me.cePIODodatniPosto.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPIODodatniIznos.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaIsplate.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPIOIznos.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOsnovicePoreza.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNeto.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceLicniOdbitak.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKoefLicnogOdbitka.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePorezPosto.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDJERPosto.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDJERIznos.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezIznos.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNEZPosto.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNEZIznos.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZDRPosto.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePIOPosto.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZDRIznos.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCOsnovice, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewOsnovice, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCCDodaci, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewDodaci, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GCOsnovice, ComponentModel.ISupportInitialize).EndInit()
        Me.GCOsnovice.ResumeLayout(False)
        Me.GCOsnovice.PerformLayout()
        CType(Me.txtBrojRacuna.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPozivNaBroj.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNazivOsnovice.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStopa_ili_Iznos.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSati.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpOsnovice.Properties, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
