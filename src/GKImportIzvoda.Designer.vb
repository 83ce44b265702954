Partial Class GKImportIzvoda
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKImportIzvoda))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKreirajNalog = New DevExpress.XtraEditors.SimpleButton()
        Me.lblBanka = New DevExpress.XtraEditors.LabelControl()
        Me.cboBanke = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOdabirDatoteke = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRED_BR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNALOGOPRIMAC_1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNALOGOPRIMAC_2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNALOGOPRIMAC_3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSVRHA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKNJIZENJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM_VALUTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNauceno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPravila = New DevExpress.XtraEditors.SimpleButton()
        Me.GCIzvod = New DevExpress.XtraEditors.GroupControl()
        Me.lbnSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.lblCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrijedlogKontaIzvoda = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrijedlogVN = New DevExpress.XtraEditors.LabelControl()
        Me.btnPraviloIzvoda = New DevExpress.XtraEditors.SimpleButton()
        Me.lbnNaTeret = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaTeret = New DevExpress.XtraEditors.LabelControl()
        Me.lbnUKorist = New DevExpress.XtraEditors.LabelControl()
        Me.lblUKorist = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojIzvoda = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojIzvoda = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtRacun = New DevExpress.XtraEditors.TextEdit()
        Me.lblRacun = New DevExpress.XtraEditors.LabelControl()
        Me.slikaHalcom = New System.Windows.Forms.PictureBox()
        Me.GCPromet = New DevExpress.XtraEditors.GroupControl()
        Me.rgPromet = New DevExpress.XtraEditors.RadioGroup()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.cmdPreracun = New DevExpress.XtraEditors.SimpleButton()
        Me.cePrepisiPartnera = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBanke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCIzvod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCIzvod.SuspendLayout()
        CType(Me.txtBrojIzvoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slikaHalcom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPromet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPromet.SuspendLayout()
        CType(Me.rgPromet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePrepisiPartnera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(807, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 0
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(883, 80)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" &
    "ni plan kliknite na Print."
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 558)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 47)
        Me.btnIzlaz.TabIndex = 9
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnKreirajNalog
        '
        Me.btnKreirajNalog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreirajNalog.Location = New System.Drawing.Point(759, 558)
        Me.btnKreirajNalog.Name = "btnKreirajNalog"
        Me.btnKreirajNalog.Size = New System.Drawing.Size(112, 47)
        Me.btnKreirajNalog.TabIndex = 8
        Me.btnKreirajNalog.Text = "kreiraj nalog"
        '
        'lblBanka
        '
        Me.lblBanka.Location = New System.Drawing.Point(12, 89)
        Me.lblBanka.Name = "lblBanka"
        Me.lblBanka.Size = New System.Drawing.Size(39, 13)
        Me.lblBanka.TabIndex = 1
        Me.lblBanka.Text = "lblBanka"
        '
        'cboBanke
        '
        Me.cboBanke.Location = New System.Drawing.Point(152, 86)
        Me.cboBanke.Name = "cboBanke"
        Me.cboBanke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBanke.Properties.DropDownRows = 27
        Me.cboBanke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboBanke.Size = New System.Drawing.Size(205, 20)
        Me.cboBanke.TabIndex = 2
        '
        'lblOdabirDatoteke
        '
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(12, 115)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(86, 13)
        Me.lblOdabirDatoteke.TabIndex = 3
        Me.lblOdabirDatoteke.Text = "lblOdabirDatoteke"
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Location = New System.Drawing.Point(152, 112)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Size = New System.Drawing.Size(580, 20)
        Me.txtDatoteka.TabIndex = 4
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Location = New System.Drawing.Point(738, 111)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowse.TabIndex = 5
        Me.btnBrowse.Text = "..."
        '
        'OpenFD
        '
        Me.OpenFD.Title = "Import..."
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 214)
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(859, 338)
        Me.GCC.TabIndex = 7
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKonto, Me.colPartner, Me.colRED_BR, Me.colNALOGOPRIMAC_1, Me.colNALOGOPRIMAC_2, Me.colNALOGOPRIMAC_3, Me.colSVRHA, Me.colKNJIZENJE, Me.colIZNOS, Me.colDATUM_VALUTE, Me.colNauceno})
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        Me.gView.OptionsCustomization.AllowColumnMoving = False
        Me.gView.OptionsCustomization.AllowFilter = False
        Me.gView.OptionsCustomization.AllowGroup = False
        Me.gView.OptionsFind.AllowFindPanel = False
        Me.gView.OptionsLayout.StoreDataSettings = False
        Me.gView.OptionsMenu.EnableColumnMenu = False
        Me.gView.OptionsMenu.EnableFooterMenu = False
        Me.gView.OptionsMenu.EnableGroupPanelMenu = False
        Me.gView.OptionsView.ShowGroupPanel = False
        '
        'colKonto
        '
        Me.colKonto.FieldName = "Konto"
        Me.colKonto.Name = "colKonto"
        Me.colKonto.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colKonto.OptionsColumn.FixedWidth = True
        Me.colKonto.Visible = True
        Me.colKonto.VisibleIndex = 0
        Me.colKonto.Width = 60
        '
        'colPartner
        '
        Me.colPartner.FieldName = "Partner"
        Me.colPartner.Name = "colPartner"
        Me.colPartner.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPartner.OptionsColumn.FixedWidth = True
        Me.colPartner.Visible = True
        Me.colPartner.VisibleIndex = 1
        Me.colPartner.Width = 60
        '
        'colRED_BR
        '
        Me.colRED_BR.FieldName = "RED_BR"
        Me.colRED_BR.Name = "colRED_BR"
        Me.colRED_BR.OptionsColumn.AllowEdit = False
        Me.colRED_BR.OptionsColumn.AllowFocus = False
        Me.colRED_BR.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRED_BR.Visible = True
        Me.colRED_BR.VisibleIndex = 2
        Me.colRED_BR.Width = 50
        '
        'colNALOGOPRIMAC_1
        '
        Me.colNALOGOPRIMAC_1.FieldName = "NALOGOPRIMAC_1"
        Me.colNALOGOPRIMAC_1.Name = "colNALOGOPRIMAC_1"
        Me.colNALOGOPRIMAC_1.OptionsColumn.AllowEdit = False
        Me.colNALOGOPRIMAC_1.OptionsColumn.AllowFocus = False
        Me.colNALOGOPRIMAC_1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNALOGOPRIMAC_1.Visible = True
        Me.colNALOGOPRIMAC_1.VisibleIndex = 3
        Me.colNALOGOPRIMAC_1.Width = 110
        '
        'colNALOGOPRIMAC_2
        '
        Me.colNALOGOPRIMAC_2.FieldName = "NALOGOPRIMAC_2"
        Me.colNALOGOPRIMAC_2.Name = "colNALOGOPRIMAC_2"
        Me.colNALOGOPRIMAC_2.OptionsColumn.AllowEdit = False
        Me.colNALOGOPRIMAC_2.OptionsColumn.AllowFocus = False
        Me.colNALOGOPRIMAC_2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNALOGOPRIMAC_2.Visible = True
        Me.colNALOGOPRIMAC_2.VisibleIndex = 4
        Me.colNALOGOPRIMAC_2.Width = 73
        '
        'colNALOGOPRIMAC_3
        '
        Me.colNALOGOPRIMAC_3.FieldName = "NALOGOPRIMAC_3"
        Me.colNALOGOPRIMAC_3.Name = "colNALOGOPRIMAC_3"
        Me.colNALOGOPRIMAC_3.OptionsColumn.AllowEdit = False
        Me.colNALOGOPRIMAC_3.OptionsColumn.AllowFocus = False
        Me.colNALOGOPRIMAC_3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNALOGOPRIMAC_3.Visible = True
        Me.colNALOGOPRIMAC_3.VisibleIndex = 5
        Me.colNALOGOPRIMAC_3.Width = 73
        '
        'colSVRHA
        '
        Me.colSVRHA.FieldName = "SVRHA"
        Me.colSVRHA.Name = "colSVRHA"
        Me.colSVRHA.OptionsColumn.AllowEdit = False
        Me.colSVRHA.OptionsColumn.AllowFocus = False
        Me.colSVRHA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSVRHA.Visible = True
        Me.colSVRHA.VisibleIndex = 6
        Me.colSVRHA.Width = 73
        '
        'colKNJIZENJE
        '
        Me.colKNJIZENJE.FieldName = "KNJIZENJE"
        Me.colKNJIZENJE.Name = "colKNJIZENJE"
        Me.colKNJIZENJE.OptionsColumn.AllowEdit = False
        Me.colKNJIZENJE.OptionsColumn.AllowFocus = False
        Me.colKNJIZENJE.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colKNJIZENJE.Visible = True
        Me.colKNJIZENJE.VisibleIndex = 7
        Me.colKNJIZENJE.Width = 73
        '
        'colIZNOS
        '
        Me.colIZNOS.DisplayFormat.FormatString = "n2"
        Me.colIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZNOS.FieldName = "IZNOS"
        Me.colIZNOS.Name = "colIZNOS"
        Me.colIZNOS.OptionsColumn.AllowEdit = False
        Me.colIZNOS.OptionsColumn.AllowFocus = False
        Me.colIZNOS.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 8
        Me.colIZNOS.Width = 73
        '
        'colDATUM_VALUTE
        '
        Me.colDATUM_VALUTE.DisplayFormat.FormatString = "d"
        Me.colDATUM_VALUTE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATUM_VALUTE.FieldName = "DATUM_VALUTE"
        Me.colDATUM_VALUTE.Name = "colDATUM_VALUTE"
        Me.colDATUM_VALUTE.OptionsColumn.AllowEdit = False
        Me.colDATUM_VALUTE.OptionsColumn.AllowFocus = False
        Me.colDATUM_VALUTE.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDATUM_VALUTE.Visible = True
        Me.colDATUM_VALUTE.VisibleIndex = 9
        Me.colDATUM_VALUTE.Width = 82
        '
        'colNauceno
        '
        Me.colNauceno.FieldName = "Nauceno"
        Me.colNauceno.Name = "colNauceno"
        Me.colNauceno.OptionsColumn.AllowEdit = False
        Me.colNauceno.OptionsColumn.AllowFocus = False
        Me.colNauceno.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNauceno.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnPravila
        '
        Me.btnPravila.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPravila.Location = New System.Drawing.Point(641, 558)
        Me.btnPravila.Name = "btnPravila"
        Me.btnPravila.Size = New System.Drawing.Size(112, 47)
        Me.btnPravila.TabIndex = 11
        Me.btnPravila.Text = "pravila za stavkee"
        '
        'GCIzvod
        '
        Me.GCIzvod.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCIzvod.Controls.Add(Me.lbnSaldo)
        Me.GCIzvod.Controls.Add(Me.lblSaldo)
        Me.GCIzvod.Controls.Add(Me.lblKonto)
        Me.GCIzvod.Controls.Add(Me.lblVN)
        Me.GCIzvod.Controls.Add(Me.lblCode)
        Me.GCIzvod.Controls.Add(Me.lblPrijedlogKontaIzvoda)
        Me.GCIzvod.Controls.Add(Me.lblPrijedlogVN)
        Me.GCIzvod.Controls.Add(Me.btnPraviloIzvoda)
        Me.GCIzvod.Controls.Add(Me.lbnNaTeret)
        Me.GCIzvod.Controls.Add(Me.lblNaTeret)
        Me.GCIzvod.Controls.Add(Me.lbnUKorist)
        Me.GCIzvod.Controls.Add(Me.lblUKorist)
        Me.GCIzvod.Controls.Add(Me.txtBrojIzvoda)
        Me.GCIzvod.Controls.Add(Me.lblBrojIzvoda)
        Me.GCIzvod.Controls.Add(Me.deDatumNaloga)
        Me.GCIzvod.Controls.Add(Me.lblDatum)
        Me.GCIzvod.Controls.Add(Me.txtRacun)
        Me.GCIzvod.Controls.Add(Me.lblRacun)
        Me.GCIzvod.Location = New System.Drawing.Point(12, 138)
        Me.GCIzvod.Name = "GCIzvod"
        Me.GCIzvod.Size = New System.Drawing.Size(859, 70)
        Me.GCIzvod.TabIndex = 12
        Me.GCIzvod.Text = "GCIzvod"
        '
        'lbnSaldo
        '
        Me.lbnSaldo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSaldo.Appearance.Options.UseFont = True
        Me.lbnSaldo.Appearance.Options.UseTextOptions = True
        Me.lbnSaldo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnSaldo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSaldo.Location = New System.Drawing.Point(667, 50)
        Me.lbnSaldo.Name = "lbnSaldo"
        Me.lbnSaldo.Size = New System.Drawing.Size(90, 13)
        Me.lbnSaldo.TabIndex = 17
        Me.lbnSaldo.Text = "lbnSaldo"
        '
        'lblSaldo
        '
        Me.lblSaldo.Location = New System.Drawing.Point(614, 50)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(36, 13)
        Me.lblSaldo.TabIndex = 16
        Me.lblSaldo.Text = "lblSaldo"
        '
        'lblKonto
        '
        Me.lblKonto.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblKonto.Appearance.Options.UseBackColor = True
        Me.lblKonto.Location = New System.Drawing.Point(117, 50)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(38, 13)
        Me.lblKonto.TabIndex = 15
        Me.lblKonto.Text = "lblKonto"
        Me.lblKonto.Visible = False
        '
        'lblVN
        '
        Me.lblVN.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblVN.Appearance.Options.UseBackColor = True
        Me.lblVN.Location = New System.Drawing.Point(85, 50)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(23, 13)
        Me.lblVN.TabIndex = 14
        Me.lblVN.Text = "lblVN"
        Me.lblVN.Visible = False
        '
        'lblCode
        '
        Me.lblCode.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblCode.Appearance.Options.UseBackColor = True
        Me.lblCode.Location = New System.Drawing.Point(234, 25)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(35, 13)
        Me.lblCode.TabIndex = 13
        Me.lblCode.Text = "lblCode"
        Me.lblCode.Visible = False
        '
        'lblPrijedlogKontaIzvoda
        '
        Me.lblPrijedlogKontaIzvoda.Location = New System.Drawing.Point(161, 50)
        Me.lblPrijedlogKontaIzvoda.Name = "lblPrijedlogKontaIzvoda"
        Me.lblPrijedlogKontaIzvoda.Size = New System.Drawing.Size(112, 13)
        Me.lblPrijedlogKontaIzvoda.TabIndex = 12
        Me.lblPrijedlogKontaIzvoda.Text = "lblPrijedlogKontaIzvoda"
        '
        'lblPrijedlogVN
        '
        Me.lblPrijedlogVN.Location = New System.Drawing.Point(15, 50)
        Me.lblPrijedlogVN.Name = "lblPrijedlogVN"
        Me.lblPrijedlogVN.Size = New System.Drawing.Size(64, 13)
        Me.lblPrijedlogVN.TabIndex = 11
        Me.lblPrijedlogVN.Text = "lblPrijedlogVN"
        '
        'btnPraviloIzvoda
        '
        Me.btnPraviloIzvoda.Appearance.Options.UseTextOptions = True
        Me.btnPraviloIzvoda.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnPraviloIzvoda.Enabled = False
        Me.btnPraviloIzvoda.Location = New System.Drawing.Point(763, 24)
        Me.btnPraviloIzvoda.Name = "btnPraviloIzvoda"
        Me.btnPraviloIzvoda.Size = New System.Drawing.Size(91, 39)
        Me.btnPraviloIzvoda.TabIndex = 10
        Me.btnPraviloIzvoda.Text = "pravilo za knjizenje"
        '
        'lbnNaTeret
        '
        Me.lbnNaTeret.Appearance.Options.UseTextOptions = True
        Me.lbnNaTeret.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnNaTeret.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnNaTeret.Location = New System.Drawing.Point(525, 50)
        Me.lbnNaTeret.Name = "lbnNaTeret"
        Me.lbnNaTeret.Size = New System.Drawing.Size(81, 13)
        Me.lbnNaTeret.TabIndex = 9
        Me.lbnNaTeret.Text = "lbnNaTeret"
        '
        'lblNaTeret
        '
        Me.lblNaTeret.Location = New System.Drawing.Point(470, 50)
        Me.lblNaTeret.Name = "lblNaTeret"
        Me.lblNaTeret.Size = New System.Drawing.Size(49, 13)
        Me.lblNaTeret.TabIndex = 8
        Me.lblNaTeret.Text = "lblNaTeret"
        '
        'lbnUKorist
        '
        Me.lbnUKorist.Appearance.Options.UseTextOptions = True
        Me.lbnUKorist.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnUKorist.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnUKorist.Location = New System.Drawing.Point(339, 50)
        Me.lbnUKorist.Name = "lbnUKorist"
        Me.lbnUKorist.Size = New System.Drawing.Size(95, 13)
        Me.lbnUKorist.TabIndex = 7
        Me.lbnUKorist.Text = "lbnUKorist"
        '
        'lblUKorist
        '
        Me.lblUKorist.Location = New System.Drawing.Point(289, 50)
        Me.lblUKorist.Name = "lblUKorist"
        Me.lblUKorist.Size = New System.Drawing.Size(44, 13)
        Me.lblUKorist.TabIndex = 6
        Me.lblUKorist.Text = "lblUKorist"
        '
        'txtBrojIzvoda
        '
        Me.txtBrojIzvoda.Location = New System.Drawing.Point(525, 24)
        Me.txtBrojIzvoda.Name = "txtBrojIzvoda"
        Me.txtBrojIzvoda.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBrojIzvoda.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtBrojIzvoda.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtBrojIzvoda.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBrojIzvoda.Properties.ReadOnly = True
        Me.txtBrojIzvoda.Size = New System.Drawing.Size(81, 20)
        Me.txtBrojIzvoda.TabIndex = 5
        '
        'lblBrojIzvoda
        '
        Me.lblBrojIzvoda.Appearance.Options.UseTextOptions = True
        Me.lblBrojIzvoda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBrojIzvoda.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBrojIzvoda.Location = New System.Drawing.Point(440, 27)
        Me.lblBrojIzvoda.Name = "lblBrojIzvoda"
        Me.lblBrojIzvoda.Size = New System.Drawing.Size(79, 13)
        Me.lblBrojIzvoda.TabIndex = 4
        Me.lblBrojIzvoda.Text = "lblBrojIzvoda"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.Location = New System.Drawing.Point(339, 24)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.deDatumNaloga.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.ReadOnly = True
        Me.deDatumNaloga.Properties.ReadOnly = True
        Me.deDatumNaloga.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.deDatumNaloga.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.deDatumNaloga.Size = New System.Drawing.Size(95, 20)
        Me.deDatumNaloga.TabIndex = 3
        '
        'lblDatum
        '
        Me.lblDatum.Appearance.Options.UseTextOptions = True
        Me.lblDatum.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDatum.Location = New System.Drawing.Point(234, 27)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(99, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'txtRacun
        '
        Me.txtRacun.Location = New System.Drawing.Point(83, 24)
        Me.txtRacun.Name = "txtRacun"
        Me.txtRacun.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRacun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtRacun.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtRacun.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtRacun.Properties.ReadOnly = True
        Me.txtRacun.Size = New System.Drawing.Size(144, 20)
        Me.txtRacun.TabIndex = 1
        '
        'lblRacun
        '
        Me.lblRacun.Location = New System.Drawing.Point(15, 27)
        Me.lblRacun.Name = "lblRacun"
        Me.lblRacun.Size = New System.Drawing.Size(40, 13)
        Me.lblRacun.TabIndex = 0
        Me.lblRacun.Text = "lblRacun"
        '
        'slikaHalcom
        '
        Me.slikaHalcom.Image = CType(resources.GetObject("slikaHalcom.Image"), System.Drawing.Image)
        Me.slikaHalcom.Location = New System.Drawing.Point(129, 200)
        Me.slikaHalcom.Name = "slikaHalcom"
        Me.slikaHalcom.Size = New System.Drawing.Size(549, 352)
        Me.slikaHalcom.TabIndex = 13
        Me.slikaHalcom.TabStop = False
        Me.slikaHalcom.Visible = False
        '
        'GCPromet
        '
        Me.GCPromet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPromet.Controls.Add(Me.rgPromet)
        Me.GCPromet.Location = New System.Drawing.Point(435, 555)
        Me.GCPromet.Name = "GCPromet"
        Me.GCPromet.Size = New System.Drawing.Size(200, 50)
        Me.GCPromet.TabIndex = 14
        Me.GCPromet.Text = "GroupControl1"
        '
        'rgPromet
        '
        Me.rgPromet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgPromet.EditValue = CType(0, Byte)
        Me.rgPromet.EnterMoveNextControl = True
        Me.rgPromet.Location = New System.Drawing.Point(2, 23)
        Me.rgPromet.Name = "rgPromet"
        Me.rgPromet.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPromet.Properties.Appearance.Options.UseBackColor = True
        Me.rgPromet.Properties.Columns = 2
        Me.rgPromet.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "zbir"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "analit")})
        Me.rgPromet.Size = New System.Drawing.Size(196, 25)
        Me.rgPromet.TabIndex = 0
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(848, 82)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        Me.cboOpcije.TabIndex = 15
        '
        'cmdPreracun
        '
        Me.cmdPreracun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPreracun.Location = New System.Drawing.Point(130, 558)
        Me.cmdPreracun.Name = "cmdPreracun"
        Me.cmdPreracun.Size = New System.Drawing.Size(112, 47)
        Me.cmdPreracun.TabIndex = 16
        Me.cmdPreracun.Text = "preracun"
        '
        'cePrepisiPartnera
        '
        Me.cePrepisiPartnera.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePrepisiPartnera.EnterMoveNextControl = True
        Me.cePrepisiPartnera.Location = New System.Drawing.Point(288, 581)
        Me.cePrepisiPartnera.Name = "cePrepisiPartnera"
        Me.cePrepisiPartnera.Properties.Caption = "Prepiši partnera"
        Me.cePrepisiPartnera.Size = New System.Drawing.Size(143, 20)
        Me.cePrepisiPartnera.TabIndex = 17
        Me.cePrepisiPartnera.Visible = False
        '
        'GKImportIzvoda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 617)
        Me.Controls.Add(Me.cePrepisiPartnera)
        Me.Controls.Add(Me.cmdPreracun)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GCPromet)
        Me.Controls.Add(Me.slikaHalcom)
        Me.Controls.Add(Me.GCIzvod)
        Me.Controls.Add(Me.btnPravila)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.txtDatoteka)
        Me.Controls.Add(Me.lblOdabirDatoteke)
        Me.Controls.Add(Me.cboBanke)
        Me.Controls.Add(Me.lblBanka)
        Me.Controls.Add(Me.btnKreirajNalog)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("GKImportIzvoda.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(885, 550)
        Me.Name = "GKImportIzvoda"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKImportIzvoda"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBanke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCIzvod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCIzvod.ResumeLayout(False)
        Me.GCIzvod.PerformLayout()
        CType(Me.txtBrojIzvoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slikaHalcom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPromet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPromet.ResumeLayout(False)
        CType(Me.rgPromet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePrepisiPartnera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
