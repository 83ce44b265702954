Partial Class PutniInoForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PutniInoForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPI_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_GOSP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_KOJI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_IMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_POSLU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_NAPUTDAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_NAPUTSATI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_TRAJATI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_PRAVAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_PREVOZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_OBEZBJEDENI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_DNEVNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_DNEVNICA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_VAL1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_IZNOS1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_VAL2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_IZNOS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_VAL3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_IZNOS3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_VAL4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_IZNOS4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPI_DANA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutStavke = New DevExpress.XtraLayout.LayoutControl()
        Me.txtPI_OBEZBJEDENI = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_NAPUTSATI = New DevExpress.XtraEditors.TimeEdit()
        Me.txtPI_NAPUTDAN = New DevExpress.XtraEditors.DateEdit()
        Me.txtPI_PREVOZ = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_BROJ = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_PRAVAC = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_GOSP = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_TRAJATI = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_KOJI = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_POSLU = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_IMA = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblPI_OBEZBJEDENI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_NAPUTSATI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_NAPUTDAN = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_PREVOZ = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_BROJ = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_PRAVAC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_GOSP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_TRAJATI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_KOJI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_POSLU = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPI_IMA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.xtp2 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblIsplaceno = New DevExpress.XtraEditors.LabelControl()
        Me.lblIsplatite = New DevExpress.XtraEditors.LabelControl()
        Me.txtPI_DANA = New DevExpress.XtraEditors.TextEdit()
        Me.lblPI_DANA = New DevExpress.XtraEditors.LabelControl()
        Me.lblPI_IZNOS2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPI_VAL2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPI_IZNOS1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPI_IZNOS4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_VAL4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_IZNOS3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_VAL3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_IZNOS2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_VAL2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_IZNOS1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPI_VAL1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblPI_VAL1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPI_DNEVNICA2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblPI_DNEVNICA2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPI_DNEVNICA = New DevExpress.XtraEditors.TextEdit()
        Me.lblPI_DNEVNICA = New DevExpress.XtraEditors.LabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnZbirnaKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZbirnaKnjizenjaPoDanima = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZakljucnaKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreknjizavanje = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNoviNalogBlagajne = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNoviUnosPoShemi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetaljiKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBlagajnickiKM = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBlagajnickiDevize = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogUplate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogIsplate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBlagajnickiKM_2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKreiranjeShemeKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNastavakKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintajPutniNalog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintaj = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupPrintaj = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.LayoutStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutStavke.SuspendLayout()
        CType(Me.txtPI_OBEZBJEDENI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_NAPUTSATI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_NAPUTDAN.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_NAPUTDAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_PREVOZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_BROJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_PRAVAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_GOSP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_TRAJATI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_KOJI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_POSLU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_IMA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_OBEZBJEDENI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_NAPUTSATI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_NAPUTDAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_PREVOZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_BROJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_PRAVAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_GOSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_TRAJATI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_KOJI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_POSLU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPI_IMA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtp2.SuspendLayout()
        CType(Me.txtPI_DANA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_IZNOS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_VAL4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_IZNOS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_VAL3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_IZNOS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_VAL2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_IZNOS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_VAL1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_DNEVNICA2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPI_DNEVNICA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrintaj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 5
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 33)
        Me.btnIzlaz.TabIndex = 26
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 33)
        Me.btnBrisi.TabIndex = 24
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 33)
        Me.btnIzmjeni.TabIndex = 23
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 33)
        Me.btnNovi.TabIndex = 22
        Me.btnNovi.Text = "Novi"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 95)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 27
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPI_GODINA, Me.colPI_BROJ, Me.colPI_GOSP, Me.colPI_KOJI, Me.colPI_IMA, Me.colPI_POSLU, Me.colPI_NAPUTDAN, Me.colPI_NAPUTSATI, Me.colPI_TRAJATI, Me.colPI_PRAVAC, Me.colPI_PREVOZ, Me.colPI_OBEZBJEDENI, Me.colPI_DNEVNICA, Me.colPI_DNEVNICA2, Me.colPI_VAL1, Me.colPI_IZNOS1, Me.colPI_VAL2, Me.colPI_IZNOS2, Me.colPI_VAL3, Me.colPI_IZNOS3, Me.colPI_VAL4, Me.colPI_IZNOS4, Me.colPI_DANA, Me.coldatum_vrijeme})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colPI_GODINA
        '
        Me.colPI_GODINA.FieldName = "PI_GODINA"
        Me.colPI_GODINA.Name = "colPI_GODINA"
        Me.colPI_GODINA.OptionsColumn.AllowEdit = False
        Me.colPI_GODINA.OptionsColumn.AllowFocus = False
        Me.colPI_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPI_GODINA.Visible = True
        Me.colPI_GODINA.VisibleIndex = 0
        '
        'colPI_BROJ
        '
        Me.colPI_BROJ.FieldName = "PI_BROJ"
        Me.colPI_BROJ.Name = "colPI_BROJ"
        Me.colPI_BROJ.OptionsColumn.AllowEdit = False
        Me.colPI_BROJ.OptionsColumn.AllowFocus = False
        Me.colPI_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPI_BROJ.Visible = True
        Me.colPI_BROJ.VisibleIndex = 1
        '
        'colPI_GOSP
        '
        Me.colPI_GOSP.FieldName = "PI_GOSP"
        Me.colPI_GOSP.Name = "colPI_GOSP"
        Me.colPI_GOSP.OptionsColumn.AllowEdit = False
        Me.colPI_GOSP.OptionsColumn.AllowFocus = False
        Me.colPI_GOSP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPI_GOSP.Visible = True
        Me.colPI_GOSP.VisibleIndex = 2
        '
        'colPI_KOJI
        '
        Me.colPI_KOJI.FieldName = "PI_KOJI"
        Me.colPI_KOJI.Name = "colPI_KOJI"
        Me.colPI_KOJI.OptionsColumn.AllowEdit = False
        Me.colPI_KOJI.OptionsColumn.AllowFocus = False
        Me.colPI_KOJI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_IMA
        '
        Me.colPI_IMA.FieldName = "PI_IMA"
        Me.colPI_IMA.Name = "colPI_IMA"
        Me.colPI_IMA.OptionsColumn.AllowEdit = False
        Me.colPI_IMA.OptionsColumn.AllowFocus = False
        Me.colPI_IMA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_POSLU
        '
        Me.colPI_POSLU.FieldName = "PI_POSLU"
        Me.colPI_POSLU.Name = "colPI_POSLU"
        Me.colPI_POSLU.OptionsColumn.AllowEdit = False
        Me.colPI_POSLU.OptionsColumn.AllowFocus = False
        Me.colPI_POSLU.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_NAPUTDAN
        '
        Me.colPI_NAPUTDAN.FieldName = "PI_NAPUTDAN"
        Me.colPI_NAPUTDAN.Name = "colPI_NAPUTDAN"
        Me.colPI_NAPUTDAN.OptionsColumn.AllowEdit = False
        Me.colPI_NAPUTDAN.OptionsColumn.AllowFocus = False
        Me.colPI_NAPUTDAN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_NAPUTSATI
        '
        Me.colPI_NAPUTSATI.FieldName = "PI_NAPUTSATI"
        Me.colPI_NAPUTSATI.Name = "colPI_NAPUTSATI"
        Me.colPI_NAPUTSATI.OptionsColumn.AllowEdit = False
        Me.colPI_NAPUTSATI.OptionsColumn.AllowFocus = False
        Me.colPI_NAPUTSATI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_TRAJATI
        '
        Me.colPI_TRAJATI.FieldName = "PI_TRAJATI"
        Me.colPI_TRAJATI.Name = "colPI_TRAJATI"
        Me.colPI_TRAJATI.OptionsColumn.AllowEdit = False
        Me.colPI_TRAJATI.OptionsColumn.AllowFocus = False
        Me.colPI_TRAJATI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_PRAVAC
        '
        Me.colPI_PRAVAC.FieldName = "PI_PRAVAC"
        Me.colPI_PRAVAC.Name = "colPI_PRAVAC"
        Me.colPI_PRAVAC.OptionsColumn.AllowEdit = False
        Me.colPI_PRAVAC.OptionsColumn.AllowFocus = False
        Me.colPI_PRAVAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPI_PRAVAC.Visible = True
        Me.colPI_PRAVAC.VisibleIndex = 3
        '
        'colPI_PREVOZ
        '
        Me.colPI_PREVOZ.FieldName = "PI_PREVOZ"
        Me.colPI_PREVOZ.Name = "colPI_PREVOZ"
        Me.colPI_PREVOZ.OptionsColumn.AllowEdit = False
        Me.colPI_PREVOZ.OptionsColumn.AllowFocus = False
        Me.colPI_PREVOZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_OBEZBJEDENI
        '
        Me.colPI_OBEZBJEDENI.FieldName = "PI_OBEZBJEDENI"
        Me.colPI_OBEZBJEDENI.Name = "colPI_OBEZBJEDENI"
        Me.colPI_OBEZBJEDENI.OptionsColumn.AllowEdit = False
        Me.colPI_OBEZBJEDENI.OptionsColumn.AllowFocus = False
        Me.colPI_OBEZBJEDENI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_DNEVNICA
        '
        Me.colPI_DNEVNICA.FieldName = "PI_DNEVNICA"
        Me.colPI_DNEVNICA.Name = "colPI_DNEVNICA"
        Me.colPI_DNEVNICA.OptionsColumn.AllowEdit = False
        Me.colPI_DNEVNICA.OptionsColumn.AllowFocus = False
        Me.colPI_DNEVNICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_DNEVNICA2
        '
        Me.colPI_DNEVNICA2.FieldName = "PI_DNEVNICA2"
        Me.colPI_DNEVNICA2.Name = "colPI_DNEVNICA2"
        Me.colPI_DNEVNICA2.OptionsColumn.AllowEdit = False
        Me.colPI_DNEVNICA2.OptionsColumn.AllowFocus = False
        Me.colPI_DNEVNICA2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_VAL1
        '
        Me.colPI_VAL1.FieldName = "PI_VAL1"
        Me.colPI_VAL1.Name = "colPI_VAL1"
        Me.colPI_VAL1.OptionsColumn.AllowEdit = False
        Me.colPI_VAL1.OptionsColumn.AllowFocus = False
        Me.colPI_VAL1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_IZNOS1
        '
        Me.colPI_IZNOS1.FieldName = "PI_IZNOS1"
        Me.colPI_IZNOS1.Name = "colPI_IZNOS1"
        Me.colPI_IZNOS1.OptionsColumn.AllowEdit = False
        Me.colPI_IZNOS1.OptionsColumn.AllowFocus = False
        Me.colPI_IZNOS1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_VAL2
        '
        Me.colPI_VAL2.FieldName = "PI_VAL2"
        Me.colPI_VAL2.Name = "colPI_VAL2"
        Me.colPI_VAL2.OptionsColumn.AllowEdit = False
        Me.colPI_VAL2.OptionsColumn.AllowFocus = False
        Me.colPI_VAL2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_IZNOS2
        '
        Me.colPI_IZNOS2.FieldName = "PI_IZNOS2"
        Me.colPI_IZNOS2.Name = "colPI_IZNOS2"
        Me.colPI_IZNOS2.OptionsColumn.AllowEdit = False
        Me.colPI_IZNOS2.OptionsColumn.AllowFocus = False
        Me.colPI_IZNOS2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_VAL3
        '
        Me.colPI_VAL3.FieldName = "PI_VAL3"
        Me.colPI_VAL3.Name = "colPI_VAL3"
        Me.colPI_VAL3.OptionsColumn.AllowEdit = False
        Me.colPI_VAL3.OptionsColumn.AllowFocus = False
        Me.colPI_VAL3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_IZNOS3
        '
        Me.colPI_IZNOS3.FieldName = "PI_IZNOS3"
        Me.colPI_IZNOS3.Name = "colPI_IZNOS3"
        Me.colPI_IZNOS3.OptionsColumn.AllowEdit = False
        Me.colPI_IZNOS3.OptionsColumn.AllowFocus = False
        Me.colPI_IZNOS3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_VAL4
        '
        Me.colPI_VAL4.FieldName = "PI_VAL4"
        Me.colPI_VAL4.Name = "colPI_VAL4"
        Me.colPI_VAL4.OptionsColumn.AllowEdit = False
        Me.colPI_VAL4.OptionsColumn.AllowFocus = False
        Me.colPI_VAL4.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_IZNOS4
        '
        Me.colPI_IZNOS4.FieldName = "PI_IZNOS4"
        Me.colPI_IZNOS4.Name = "colPI_IZNOS4"
        Me.colPI_IZNOS4.OptionsColumn.AllowEdit = False
        Me.colPI_IZNOS4.OptionsColumn.AllowFocus = False
        Me.colPI_IZNOS4.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPI_DANA
        '
        Me.colPI_DANA.FieldName = "PI_DANA"
        Me.colPI_DANA.Name = "colPI_DANA"
        Me.colPI_DANA.OptionsColumn.AllowEdit = False
        Me.colPI_DANA.OptionsColumn.AllowFocus = False
        Me.colPI_DANA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "datum_vrijeme"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Contoso d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Putni Nalozi"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Putni Nalozi"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Putni Nalozi"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(12, 95)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 28
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1, Me.xtp2})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.LayoutStavke)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "xtp1"
        '
        'LayoutStavke
        '
        Me.LayoutStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutStavke.Controls.Add(Me.txtPI_OBEZBJEDENI)
        Me.LayoutStavke.Controls.Add(Me.txtPI_NAPUTSATI)
        Me.LayoutStavke.Controls.Add(Me.txtPI_NAPUTDAN)
        Me.LayoutStavke.Controls.Add(Me.txtPI_PREVOZ)
        Me.LayoutStavke.Controls.Add(Me.txtPI_BROJ)
        Me.LayoutStavke.Controls.Add(Me.txtPI_PRAVAC)
        Me.LayoutStavke.Controls.Add(Me.txtPI_GOSP)
        Me.LayoutStavke.Controls.Add(Me.txtPI_TRAJATI)
        Me.LayoutStavke.Controls.Add(Me.txtPI_KOJI)
        Me.LayoutStavke.Controls.Add(Me.txtPI_POSLU)
        Me.LayoutStavke.Controls.Add(Me.txtPI_IMA)
        Me.LayoutStavke.Location = New System.Drawing.Point(8, 8)
        Me.LayoutStavke.Name = "LayoutStavke"
        Me.LayoutStavke.Root = Me.LayoutControlGroup1
        Me.LayoutStavke.Size = New System.Drawing.Size(630, 415)
        Me.LayoutStavke.TabIndex = 23
        '
        'txtPI_OBEZBJEDENI
        '
        Me.txtPI_OBEZBJEDENI.EditValue = ""
        Me.txtPI_OBEZBJEDENI.EnterMoveNextControl = True
        Me.txtPI_OBEZBJEDENI.Location = New System.Drawing.Point(12, 348)
        Me.txtPI_OBEZBJEDENI.Name = "txtPI_OBEZBJEDENI"
        Me.txtPI_OBEZBJEDENI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_OBEZBJEDENI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_OBEZBJEDENI.Properties.MaxLength = 50
        Me.txtPI_OBEZBJEDENI.Size = New System.Drawing.Size(606, 20)
        Me.txtPI_OBEZBJEDENI.StyleController = Me.LayoutStavke
        Me.txtPI_OBEZBJEDENI.TabIndex = 11
        '
        'txtPI_NAPUTSATI
        '
        Me.txtPI_NAPUTSATI.EditValue = ""
        Me.txtPI_NAPUTSATI.Location = New System.Drawing.Point(296, 188)
        Me.txtPI_NAPUTSATI.Name = "txtPI_NAPUTSATI"
        Me.txtPI_NAPUTSATI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_NAPUTSATI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_NAPUTSATI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPI_NAPUTSATI.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtPI_NAPUTSATI.Properties.MaskSettings.Set("mask", "")
        Me.txtPI_NAPUTSATI.Properties.MaxLength = 50
        Me.txtPI_NAPUTSATI.Size = New System.Drawing.Size(322, 20)
        Me.txtPI_NAPUTSATI.StyleController = Me.LayoutStavke
        Me.txtPI_NAPUTSATI.TabIndex = 7
        Me.txtPI_NAPUTSATI.TabStop = False
        '
        'txtPI_NAPUTDAN
        '
        Me.txtPI_NAPUTDAN.EditValue = Nothing
        Me.txtPI_NAPUTDAN.Location = New System.Drawing.Point(12, 188)
        Me.txtPI_NAPUTDAN.Name = "txtPI_NAPUTDAN"
        Me.txtPI_NAPUTDAN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_NAPUTDAN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_NAPUTDAN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPI_NAPUTDAN.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPI_NAPUTDAN.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPI_NAPUTDAN.Properties.Mask.EditMask = ""
        Me.txtPI_NAPUTDAN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtPI_NAPUTDAN.Properties.MaxLength = 13
        Me.txtPI_NAPUTDAN.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.txtPI_NAPUTDAN.Properties.NullDate = New Date(1939, 7, 7, 16, 46, 3, 0)
        Me.txtPI_NAPUTDAN.Size = New System.Drawing.Size(280, 20)
        Me.txtPI_NAPUTDAN.StyleController = Me.LayoutStavke
        Me.txtPI_NAPUTDAN.TabIndex = 6
        '
        'txtPI_PREVOZ
        '
        Me.txtPI_PREVOZ.EditValue = ""
        Me.txtPI_PREVOZ.EnterMoveNextControl = True
        Me.txtPI_PREVOZ.Location = New System.Drawing.Point(12, 308)
        Me.txtPI_PREVOZ.Name = "txtPI_PREVOZ"
        Me.txtPI_PREVOZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_PREVOZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_PREVOZ.Properties.MaxLength = 50
        Me.txtPI_PREVOZ.Size = New System.Drawing.Size(606, 20)
        Me.txtPI_PREVOZ.StyleController = Me.LayoutStavke
        Me.txtPI_PREVOZ.TabIndex = 10
        '
        'txtPI_BROJ
        '
        Me.txtPI_BROJ.EditValue = ""
        Me.txtPI_BROJ.EnterMoveNextControl = True
        Me.txtPI_BROJ.Location = New System.Drawing.Point(12, 28)
        Me.txtPI_BROJ.Name = "txtPI_BROJ"
        Me.txtPI_BROJ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_BROJ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_BROJ.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPI_BROJ.Properties.MaxLength = 13
        Me.txtPI_BROJ.Size = New System.Drawing.Size(606, 20)
        Me.txtPI_BROJ.StyleController = Me.LayoutStavke
        Me.txtPI_BROJ.TabIndex = 1
        '
        'txtPI_PRAVAC
        '
        Me.txtPI_PRAVAC.EditValue = ""
        Me.txtPI_PRAVAC.EnterMoveNextControl = True
        Me.txtPI_PRAVAC.Location = New System.Drawing.Point(12, 268)
        Me.txtPI_PRAVAC.Name = "txtPI_PRAVAC"
        Me.txtPI_PRAVAC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_PRAVAC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_PRAVAC.Properties.MaxLength = 100
        Me.txtPI_PRAVAC.Size = New System.Drawing.Size(606, 20)
        Me.txtPI_PRAVAC.StyleController = Me.LayoutStavke
        Me.txtPI_PRAVAC.TabIndex = 9
        '
        'txtPI_GOSP
        '
        Me.txtPI_GOSP.EditValue = ""
        Me.txtPI_GOSP.EnterMoveNextControl = True
        Me.txtPI_GOSP.Location = New System.Drawing.Point(12, 68)
        Me.txtPI_GOSP.Name = "txtPI_GOSP"
        Me.txtPI_GOSP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_GOSP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_GOSP.Properties.MaxLength = 100
        Me.txtPI_GOSP.Size = New System.Drawing.Size(606, 20)
        Me.txtPI_GOSP.StyleController = Me.LayoutStavke
        Me.txtPI_GOSP.TabIndex = 2
        '
        'txtPI_TRAJATI
        '
        Me.txtPI_TRAJATI.EditValue = ""
        Me.txtPI_TRAJATI.EnterMoveNextControl = True
        Me.txtPI_TRAJATI.Location = New System.Drawing.Point(12, 228)
        Me.txtPI_TRAJATI.Name = "txtPI_TRAJATI"
        Me.txtPI_TRAJATI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_TRAJATI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_TRAJATI.Properties.MaxLength = 50
        Me.txtPI_TRAJATI.Size = New System.Drawing.Size(606, 20)
        Me.txtPI_TRAJATI.StyleController = Me.LayoutStavke
        Me.txtPI_TRAJATI.TabIndex = 8
        '
        'txtPI_KOJI
        '
        Me.txtPI_KOJI.EditValue = ""
        Me.txtPI_KOJI.EnterMoveNextControl = True
        Me.txtPI_KOJI.Location = New System.Drawing.Point(12, 108)
        Me.txtPI_KOJI.Name = "txtPI_KOJI"
        Me.txtPI_KOJI.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_KOJI.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_KOJI.Properties.MaxLength = 50
        Me.txtPI_KOJI.Size = New System.Drawing.Size(280, 20)
        Me.txtPI_KOJI.StyleController = Me.LayoutStavke
        Me.txtPI_KOJI.TabIndex = 3
        '
        'txtPI_POSLU
        '
        Me.txtPI_POSLU.EditValue = ""
        Me.txtPI_POSLU.EnterMoveNextControl = True
        Me.txtPI_POSLU.Location = New System.Drawing.Point(12, 148)
        Me.txtPI_POSLU.Name = "txtPI_POSLU"
        Me.txtPI_POSLU.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_POSLU.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_POSLU.Properties.MaxLength = 50
        Me.txtPI_POSLU.Size = New System.Drawing.Size(606, 20)
        Me.txtPI_POSLU.StyleController = Me.LayoutStavke
        Me.txtPI_POSLU.TabIndex = 5
        '
        'txtPI_IMA
        '
        Me.txtPI_IMA.EditValue = ""
        Me.txtPI_IMA.EnterMoveNextControl = True
        Me.txtPI_IMA.Location = New System.Drawing.Point(296, 108)
        Me.txtPI_IMA.Name = "txtPI_IMA"
        Me.txtPI_IMA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_IMA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_IMA.Properties.MaxLength = 50
        Me.txtPI_IMA.Size = New System.Drawing.Size(322, 20)
        Me.txtPI_IMA.StyleController = Me.LayoutStavke
        Me.txtPI_IMA.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPI_OBEZBJEDENI, Me.lblPI_NAPUTSATI, Me.lblPI_NAPUTDAN, Me.lblPI_PREVOZ, Me.lblPI_BROJ, Me.lblPI_PRAVAC, Me.lblPI_GOSP, Me.lblPI_TRAJATI, Me.lblPI_KOJI, Me.lblPI_POSLU, Me.lblPI_IMA})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(630, 415)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lblPI_OBEZBJEDENI
        '
        Me.lblPI_OBEZBJEDENI.Control = Me.txtPI_OBEZBJEDENI
        Me.lblPI_OBEZBJEDENI.Location = New System.Drawing.Point(0, 320)
        Me.lblPI_OBEZBJEDENI.Name = "lblPI_OBEZBJEDENI"
        Me.lblPI_OBEZBJEDENI.Size = New System.Drawing.Size(610, 75)
        Me.lblPI_OBEZBJEDENI.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_OBEZBJEDENI.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_NAPUTSATI
        '
        Me.lblPI_NAPUTSATI.Control = Me.txtPI_NAPUTSATI
        Me.lblPI_NAPUTSATI.Location = New System.Drawing.Point(284, 160)
        Me.lblPI_NAPUTSATI.Name = "lblPI_NAPUTSATI"
        Me.lblPI_NAPUTSATI.Size = New System.Drawing.Size(326, 40)
        Me.lblPI_NAPUTSATI.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_NAPUTSATI.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_NAPUTDAN
        '
        Me.lblPI_NAPUTDAN.Control = Me.txtPI_NAPUTDAN
        Me.lblPI_NAPUTDAN.Location = New System.Drawing.Point(0, 160)
        Me.lblPI_NAPUTDAN.Name = "lblPI_NAPUTDAN"
        Me.lblPI_NAPUTDAN.Size = New System.Drawing.Size(284, 40)
        Me.lblPI_NAPUTDAN.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_NAPUTDAN.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_PREVOZ
        '
        Me.lblPI_PREVOZ.Control = Me.txtPI_PREVOZ
        Me.lblPI_PREVOZ.Location = New System.Drawing.Point(0, 280)
        Me.lblPI_PREVOZ.Name = "lblPI_PREVOZ"
        Me.lblPI_PREVOZ.Size = New System.Drawing.Size(610, 40)
        Me.lblPI_PREVOZ.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_PREVOZ.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_BROJ
        '
        Me.lblPI_BROJ.Control = Me.txtPI_BROJ
        Me.lblPI_BROJ.Location = New System.Drawing.Point(0, 0)
        Me.lblPI_BROJ.Name = "lblPI_BROJ"
        Me.lblPI_BROJ.Size = New System.Drawing.Size(610, 40)
        Me.lblPI_BROJ.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_BROJ.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_PRAVAC
        '
        Me.lblPI_PRAVAC.Control = Me.txtPI_PRAVAC
        Me.lblPI_PRAVAC.Location = New System.Drawing.Point(0, 240)
        Me.lblPI_PRAVAC.Name = "lblPI_PRAVAC"
        Me.lblPI_PRAVAC.Size = New System.Drawing.Size(610, 40)
        Me.lblPI_PRAVAC.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_PRAVAC.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_GOSP
        '
        Me.lblPI_GOSP.Control = Me.txtPI_GOSP
        Me.lblPI_GOSP.Location = New System.Drawing.Point(0, 40)
        Me.lblPI_GOSP.Name = "lblPI_GOSP"
        Me.lblPI_GOSP.Size = New System.Drawing.Size(610, 40)
        Me.lblPI_GOSP.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_GOSP.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_TRAJATI
        '
        Me.lblPI_TRAJATI.Control = Me.txtPI_TRAJATI
        Me.lblPI_TRAJATI.Location = New System.Drawing.Point(0, 200)
        Me.lblPI_TRAJATI.Name = "lblPI_TRAJATI"
        Me.lblPI_TRAJATI.Size = New System.Drawing.Size(610, 40)
        Me.lblPI_TRAJATI.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_TRAJATI.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_KOJI
        '
        Me.lblPI_KOJI.Control = Me.txtPI_KOJI
        Me.lblPI_KOJI.Location = New System.Drawing.Point(0, 80)
        Me.lblPI_KOJI.Name = "lblPI_KOJI"
        Me.lblPI_KOJI.Size = New System.Drawing.Size(284, 40)
        Me.lblPI_KOJI.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_KOJI.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_POSLU
        '
        Me.lblPI_POSLU.Control = Me.txtPI_POSLU
        Me.lblPI_POSLU.Location = New System.Drawing.Point(0, 120)
        Me.lblPI_POSLU.Name = "lblPI_POSLU"
        Me.lblPI_POSLU.Size = New System.Drawing.Size(610, 40)
        Me.lblPI_POSLU.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_POSLU.TextSize = New System.Drawing.Size(93, 13)
        '
        'lblPI_IMA
        '
        Me.lblPI_IMA.Control = Me.txtPI_IMA
        Me.lblPI_IMA.Location = New System.Drawing.Point(284, 80)
        Me.lblPI_IMA.Name = "lblPI_IMA"
        Me.lblPI_IMA.Size = New System.Drawing.Size(326, 40)
        Me.lblPI_IMA.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPI_IMA.TextSize = New System.Drawing.Size(93, 13)
        '
        'xtp2
        '
        Me.xtp2.Controls.Add(Me.lblIsplaceno)
        Me.xtp2.Controls.Add(Me.lblIsplatite)
        Me.xtp2.Controls.Add(Me.txtPI_DANA)
        Me.xtp2.Controls.Add(Me.lblPI_DANA)
        Me.xtp2.Controls.Add(Me.lblPI_IZNOS2)
        Me.xtp2.Controls.Add(Me.lblPI_VAL2)
        Me.xtp2.Controls.Add(Me.lblPI_IZNOS1)
        Me.xtp2.Controls.Add(Me.txtPI_IZNOS4)
        Me.xtp2.Controls.Add(Me.txtPI_VAL4)
        Me.xtp2.Controls.Add(Me.txtPI_IZNOS3)
        Me.xtp2.Controls.Add(Me.txtPI_VAL3)
        Me.xtp2.Controls.Add(Me.txtPI_IZNOS2)
        Me.xtp2.Controls.Add(Me.txtPI_VAL2)
        Me.xtp2.Controls.Add(Me.txtPI_IZNOS1)
        Me.xtp2.Controls.Add(Me.txtPI_VAL1)
        Me.xtp2.Controls.Add(Me.lblPI_VAL1)
        Me.xtp2.Controls.Add(Me.txtPI_DNEVNICA2)
        Me.xtp2.Controls.Add(Me.lblPI_DNEVNICA2)
        Me.xtp2.Controls.Add(Me.txtPI_DNEVNICA)
        Me.xtp2.Controls.Add(Me.lblPI_DNEVNICA)
        Me.xtp2.Name = "xtp2"
        Me.xtp2.Size = New System.Drawing.Size(648, 429)
        Me.xtp2.Text = "xtp2"
        '
        'lblIsplaceno
        '
        Me.lblIsplaceno.Appearance.Options.UseTextOptions = True
        Me.lblIsplaceno.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblIsplaceno.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblIsplaceno.Location = New System.Drawing.Point(11, 169)
        Me.lblIsplaceno.Name = "lblIsplaceno"
        Me.lblIsplaceno.Size = New System.Drawing.Size(56, 13)
        Me.lblIsplaceno.TabIndex = 27
        Me.lblIsplaceno.Text = "lblIsplaceno"
        '
        'lblIsplatite
        '
        Me.lblIsplatite.Appearance.Options.UseTextOptions = True
        Me.lblIsplatite.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblIsplatite.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblIsplatite.Location = New System.Drawing.Point(11, 132)
        Me.lblIsplatite.Name = "lblIsplatite"
        Me.lblIsplatite.Size = New System.Drawing.Size(70, 13)
        Me.lblIsplatite.TabIndex = 26
        Me.lblIsplatite.Text = "lblIsplatite"
        '
        'txtPI_DANA
        '
        Me.txtPI_DANA.EditValue = ""
        Me.txtPI_DANA.EnterMoveNextControl = True
        Me.txtPI_DANA.Location = New System.Drawing.Point(96, 251)
        Me.txtPI_DANA.Name = "txtPI_DANA"
        Me.txtPI_DANA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_DANA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_DANA.Properties.MaxLength = 50
        Me.txtPI_DANA.Size = New System.Drawing.Size(125, 20)
        Me.txtPI_DANA.TabIndex = 22
        '
        'lblPI_DANA
        '
        Me.lblPI_DANA.Location = New System.Drawing.Point(96, 234)
        Me.lblPI_DANA.Name = "lblPI_DANA"
        Me.lblPI_DANA.Size = New System.Drawing.Size(54, 13)
        Me.lblPI_DANA.TabIndex = 25
        Me.lblPI_DANA.Text = "lblPI_DANA"
        '
        'lblPI_IZNOS2
        '
        Me.lblPI_IZNOS2.Location = New System.Drawing.Point(445, 120)
        Me.lblPI_IZNOS2.Name = "lblPI_IZNOS2"
        Me.lblPI_IZNOS2.Size = New System.Drawing.Size(63, 13)
        Me.lblPI_IZNOS2.TabIndex = 23
        Me.lblPI_IZNOS2.Text = "lblPI_IZNOS2"
        '
        'lblPI_VAL2
        '
        Me.lblPI_VAL2.Location = New System.Drawing.Point(337, 120)
        Me.lblPI_VAL2.Name = "lblPI_VAL2"
        Me.lblPI_VAL2.Size = New System.Drawing.Size(50, 13)
        Me.lblPI_VAL2.TabIndex = 22
        Me.lblPI_VAL2.Text = "lblPI_VAL2"
        '
        'lblPI_IZNOS1
        '
        Me.lblPI_IZNOS1.Location = New System.Drawing.Point(204, 120)
        Me.lblPI_IZNOS1.Name = "lblPI_IZNOS1"
        Me.lblPI_IZNOS1.Size = New System.Drawing.Size(63, 13)
        Me.lblPI_IZNOS1.TabIndex = 21
        Me.lblPI_IZNOS1.Text = "lblPI_IZNOS1"
        '
        'txtPI_IZNOS4
        '
        Me.txtPI_IZNOS4.EditValue = ""
        Me.txtPI_IZNOS4.EnterMoveNextControl = True
        Me.txtPI_IZNOS4.Location = New System.Drawing.Point(445, 175)
        Me.txtPI_IZNOS4.Name = "txtPI_IZNOS4"
        Me.txtPI_IZNOS4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_IZNOS4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_IZNOS4.Properties.MaxLength = 50
        Me.txtPI_IZNOS4.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_IZNOS4.TabIndex = 21
        '
        'txtPI_VAL4
        '
        Me.txtPI_VAL4.EditValue = ""
        Me.txtPI_VAL4.EnterMoveNextControl = True
        Me.txtPI_VAL4.Location = New System.Drawing.Point(337, 175)
        Me.txtPI_VAL4.Name = "txtPI_VAL4"
        Me.txtPI_VAL4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_VAL4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_VAL4.Properties.MaxLength = 50
        Me.txtPI_VAL4.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_VAL4.TabIndex = 20
        '
        'txtPI_IZNOS3
        '
        Me.txtPI_IZNOS3.EditValue = ""
        Me.txtPI_IZNOS3.EnterMoveNextControl = True
        Me.txtPI_IZNOS3.Location = New System.Drawing.Point(204, 175)
        Me.txtPI_IZNOS3.Name = "txtPI_IZNOS3"
        Me.txtPI_IZNOS3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_IZNOS3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_IZNOS3.Properties.MaxLength = 50
        Me.txtPI_IZNOS3.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_IZNOS3.TabIndex = 19
        '
        'txtPI_VAL3
        '
        Me.txtPI_VAL3.EditValue = ""
        Me.txtPI_VAL3.EnterMoveNextControl = True
        Me.txtPI_VAL3.Location = New System.Drawing.Point(96, 175)
        Me.txtPI_VAL3.Name = "txtPI_VAL3"
        Me.txtPI_VAL3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_VAL3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_VAL3.Properties.MaxLength = 50
        Me.txtPI_VAL3.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_VAL3.TabIndex = 18
        '
        'txtPI_IZNOS2
        '
        Me.txtPI_IZNOS2.EditValue = ""
        Me.txtPI_IZNOS2.EnterMoveNextControl = True
        Me.txtPI_IZNOS2.Location = New System.Drawing.Point(445, 139)
        Me.txtPI_IZNOS2.Name = "txtPI_IZNOS2"
        Me.txtPI_IZNOS2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_IZNOS2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_IZNOS2.Properties.MaxLength = 50
        Me.txtPI_IZNOS2.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_IZNOS2.TabIndex = 17
        '
        'txtPI_VAL2
        '
        Me.txtPI_VAL2.EditValue = ""
        Me.txtPI_VAL2.EnterMoveNextControl = True
        Me.txtPI_VAL2.Location = New System.Drawing.Point(337, 139)
        Me.txtPI_VAL2.Name = "txtPI_VAL2"
        Me.txtPI_VAL2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_VAL2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_VAL2.Properties.MaxLength = 50
        Me.txtPI_VAL2.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_VAL2.TabIndex = 16
        '
        'txtPI_IZNOS1
        '
        Me.txtPI_IZNOS1.EditValue = ""
        Me.txtPI_IZNOS1.EnterMoveNextControl = True
        Me.txtPI_IZNOS1.Location = New System.Drawing.Point(204, 139)
        Me.txtPI_IZNOS1.Name = "txtPI_IZNOS1"
        Me.txtPI_IZNOS1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_IZNOS1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_IZNOS1.Properties.MaxLength = 50
        Me.txtPI_IZNOS1.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_IZNOS1.TabIndex = 15
        '
        'txtPI_VAL1
        '
        Me.txtPI_VAL1.EditValue = ""
        Me.txtPI_VAL1.EnterMoveNextControl = True
        Me.txtPI_VAL1.Location = New System.Drawing.Point(96, 139)
        Me.txtPI_VAL1.Name = "txtPI_VAL1"
        Me.txtPI_VAL1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_VAL1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_VAL1.Properties.MaxLength = 50
        Me.txtPI_VAL1.Size = New System.Drawing.Size(102, 20)
        Me.txtPI_VAL1.TabIndex = 14
        '
        'lblPI_VAL1
        '
        Me.lblPI_VAL1.Location = New System.Drawing.Point(96, 120)
        Me.lblPI_VAL1.Name = "lblPI_VAL1"
        Me.lblPI_VAL1.Size = New System.Drawing.Size(50, 13)
        Me.lblPI_VAL1.TabIndex = 13
        Me.lblPI_VAL1.Text = "lblPI_VAL1"
        '
        'txtPI_DNEVNICA2
        '
        Me.txtPI_DNEVNICA2.EditValue = ""
        Me.txtPI_DNEVNICA2.EnterMoveNextControl = True
        Me.txtPI_DNEVNICA2.Location = New System.Drawing.Point(337, 59)
        Me.txtPI_DNEVNICA2.Name = "txtPI_DNEVNICA2"
        Me.txtPI_DNEVNICA2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_DNEVNICA2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_DNEVNICA2.Properties.MaxLength = 50
        Me.txtPI_DNEVNICA2.Size = New System.Drawing.Size(210, 20)
        Me.txtPI_DNEVNICA2.TabIndex = 13
        '
        'lblPI_DNEVNICA2
        '
        Me.lblPI_DNEVNICA2.Location = New System.Drawing.Point(337, 40)
        Me.lblPI_DNEVNICA2.Name = "lblPI_DNEVNICA2"
        Me.lblPI_DNEVNICA2.Size = New System.Drawing.Size(83, 13)
        Me.lblPI_DNEVNICA2.TabIndex = 11
        Me.lblPI_DNEVNICA2.Text = "lblPI_DNEVNICA2"
        '
        'txtPI_DNEVNICA
        '
        Me.txtPI_DNEVNICA.EditValue = ""
        Me.txtPI_DNEVNICA.EnterMoveNextControl = True
        Me.txtPI_DNEVNICA.Location = New System.Drawing.Point(96, 59)
        Me.txtPI_DNEVNICA.Name = "txtPI_DNEVNICA"
        Me.txtPI_DNEVNICA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPI_DNEVNICA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPI_DNEVNICA.Properties.MaxLength = 50
        Me.txtPI_DNEVNICA.Size = New System.Drawing.Size(210, 20)
        Me.txtPI_DNEVNICA.TabIndex = 12
        '
        'lblPI_DNEVNICA
        '
        Me.lblPI_DNEVNICA.Location = New System.Drawing.Point(96, 40)
        Me.lblPI_DNEVNICA.Name = "lblPI_DNEVNICA"
        Me.lblPI_DNEVNICA.Size = New System.Drawing.Size(77, 13)
        Me.lblPI_DNEVNICA.TabIndex = 9
        Me.lblPI_DNEVNICA.Text = "lblPI_DNEVNICA"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnZbirnaKnjizenja, Me.btnZbirnaKnjizenjaPoDanima, Me.btnZakljucnaKnjizenja, Me.btnPreknjizavanje, Me.btnNoviNalogBlagajne, Me.btnNoviUnosPoShemi, Me.btnDetaljiKnjizenja, Me.btnBlagajnickiKM, Me.btnBlagajnickiDevize, Me.btnNalogUplate, Me.btnNalogIsplate, Me.btnBlagajnickiKM_2, Me.btnKreiranjeShemeKnjizenja, Me.btnNastavakKnjizenja, Me.btnPrintajPutniNalog})
        Me.BarManager1.MaxItemId = 18
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 562)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 562)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 562)
        '
        'btnZbirnaKnjizenja
        '
        Me.btnZbirnaKnjizenja.Caption = "zbirna knjizenja"
        Me.btnZbirnaKnjizenja.Id = 0
        Me.btnZbirnaKnjizenja.Name = "btnZbirnaKnjizenja"
        '
        'btnZbirnaKnjizenjaPoDanima
        '
        Me.btnZbirnaKnjizenjaPoDanima.Caption = "zbirna knjizenja po danima"
        Me.btnZbirnaKnjizenjaPoDanima.Id = 1
        Me.btnZbirnaKnjizenjaPoDanima.Name = "btnZbirnaKnjizenjaPoDanima"
        '
        'btnZakljucnaKnjizenja
        '
        Me.btnZakljucnaKnjizenja.Caption = "zakljucna knjizenja"
        Me.btnZakljucnaKnjizenja.Id = 2
        Me.btnZakljucnaKnjizenja.Name = "btnZakljucnaKnjizenja"
        '
        'btnPreknjizavanje
        '
        Me.btnPreknjizavanje.Caption = "preknjizavanje"
        Me.btnPreknjizavanje.Id = 3
        Me.btnPreknjizavanje.Name = "btnPreknjizavanje"
        '
        'btnNoviNalogBlagajne
        '
        Me.btnNoviNalogBlagajne.Caption = "novi nalog blagajne"
        Me.btnNoviNalogBlagajne.Id = 4
        Me.btnNoviNalogBlagajne.ImageOptions.Image = CType(resources.GetObject("btnNoviNalogBlagajne.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNoviNalogBlagajne.ImageOptions.ImageIndex = 0
        Me.btnNoviNalogBlagajne.Name = "btnNoviNalogBlagajne"
        '
        'btnNoviUnosPoShemi
        '
        Me.btnNoviUnosPoShemi.Caption = "novi unos po shemi knjizenja"
        Me.btnNoviUnosPoShemi.Id = 5
        Me.btnNoviUnosPoShemi.ImageOptions.Image = CType(resources.GetObject("btnNoviUnosPoShemi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNoviUnosPoShemi.Name = "btnNoviUnosPoShemi"
        '
        'btnDetaljiKnjizenja
        '
        Me.btnDetaljiKnjizenja.Caption = "btnDetaljiKnjizenja"
        Me.btnDetaljiKnjizenja.Id = 6
        Me.btnDetaljiKnjizenja.Name = "btnDetaljiKnjizenja"
        '
        'btnBlagajnickiKM
        '
        Me.btnBlagajnickiKM.Caption = "btnBlagajnickiKM"
        Me.btnBlagajnickiKM.Id = 7
        Me.btnBlagajnickiKM.Name = "btnBlagajnickiKM"
        '
        'btnBlagajnickiDevize
        '
        Me.btnBlagajnickiDevize.Caption = "btnBlagajnickiDevize"
        Me.btnBlagajnickiDevize.Id = 8
        Me.btnBlagajnickiDevize.Name = "btnBlagajnickiDevize"
        '
        'btnNalogUplate
        '
        Me.btnNalogUplate.Caption = "btnNalogUplate"
        Me.btnNalogUplate.Id = 9
        Me.btnNalogUplate.Name = "btnNalogUplate"
        '
        'btnNalogIsplate
        '
        Me.btnNalogIsplate.Caption = "btnNalogIsplate"
        Me.btnNalogIsplate.Id = 10
        Me.btnNalogIsplate.Name = "btnNalogIsplate"
        '
        'btnBlagajnickiKM_2
        '
        Me.btnBlagajnickiKM_2.Caption = "btnBlagajnickiKM_2"
        Me.btnBlagajnickiKM_2.Id = 11
        Me.btnBlagajnickiKM_2.Name = "btnBlagajnickiKM_2"
        '
        'btnKreiranjeShemeKnjizenja
        '
        Me.btnKreiranjeShemeKnjizenja.Caption = "kreiranje sheme knjizenja"
        Me.btnKreiranjeShemeKnjizenja.Id = 12
        Me.btnKreiranjeShemeKnjizenja.Name = "btnKreiranjeShemeKnjizenja"
        '
        'btnNastavakKnjizenja
        '
        Me.btnNastavakKnjizenja.Caption = "nastavak knjiženja na otvorenom nalogu"
        Me.btnNastavakKnjizenja.Id = 13
        Me.btnNastavakKnjizenja.ImageOptions.Image = CType(resources.GetObject("btnNastavakKnjizenja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNastavakKnjizenja.Name = "btnNastavakKnjizenja"
        '
        'btnPrintajPutniNalog
        '
        Me.btnPrintajPutniNalog.Caption = "btnPrintajPutniNalog"
        Me.btnPrintajPutniNalog.Id = 16
        Me.btnPrintajPutniNalog.Name = "btnPrintajPutniNalog"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.DropDownControl = Me.PopupPrintaj
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 477)
        Me.btnPrintaj.MenuManager = Me.BarManager1
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.BarManager1.SetPopupContextMenu(Me.btnPrintaj, Me.PopupPrintaj)
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 33)
        Me.btnPrintaj.TabIndex = 37
        Me.btnPrintaj.Text = "Printaj"
        '
        'PopupPrintaj
        '
        Me.PopupPrintaj.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnPrintajPutniNalog)})
        Me.PopupPrintaj.Manager = Me.BarManager1
        Me.PopupPrintaj.Name = "PopupPrintaj"
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "arrow_left_16.png")
        Me.imgList.Images.SetKeyName(1, "arrow_right_16.png")
        Me.imgList.Images.SetKeyName(2, "autofit_16.png")
        Me.imgList.Images.SetKeyName(3, "floppy_16.png")
        Me.imgList.Images.SetKeyName(4, "restore_16.png")
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(752, 93)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 15
        Me.comboOpcije.Properties.SmallImages = Me.imgList
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 44
        '
        'PutniInoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PutniInoForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(740, 550)
        Me.Name = "PutniInoForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PutniInoForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        CType(Me.LayoutStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutStavke.ResumeLayout(False)
        CType(Me.txtPI_OBEZBJEDENI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_NAPUTSATI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_NAPUTDAN.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_NAPUTDAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_PREVOZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_BROJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_PRAVAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_GOSP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_TRAJATI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_KOJI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_POSLU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_IMA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_OBEZBJEDENI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_NAPUTSATI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_NAPUTDAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_PREVOZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_BROJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_PRAVAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_GOSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_TRAJATI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_KOJI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_POSLU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPI_IMA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtp2.ResumeLayout(False)
        Me.xtp2.PerformLayout()
        CType(Me.txtPI_DANA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_IZNOS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_VAL4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_IZNOS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_VAL3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_IZNOS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_VAL2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_IZNOS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_VAL1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_DNEVNICA2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPI_DNEVNICA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrintaj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
