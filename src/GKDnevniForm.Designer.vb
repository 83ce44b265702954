Partial Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKDnevniForm))
        Me.SplitContainer = New DevExpress.XtraEditors.SplitContainerControl()
        Me.pnlSaldo = New DevExpress.XtraEditors.PanelControl()
        Me.lbnSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPotrazuje = New DevExpress.XtraEditors.LabelControl()
        Me.lbnDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblPotrazuje = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.GCCTree = New DevExpress.XtraGrid.GridControl()
        Me.GViewTree = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.collGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collGKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collGKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collLokalniID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collGKM_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnZakljucnaKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreknjizavanje = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNoviNalogBlagajne = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNoviUnosPoShemi = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDetaljiKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBlagajnickiKM = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogUplate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKreiranjeShemeKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNastavakKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportIzvoda = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBlagajnickiII = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogUplateII = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNovireal = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNoviGalrania = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogUplateIII = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNoviProsireni = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogUplateUI = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogUplateUI2 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnUplataKredita = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportSyvozaKUF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNalogUplateTek = New DevExpress.XtraBars.BarButtonItem()
        Me.btnImportSyvozaKIF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNovi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupNovi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnObrasci = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupObrasci = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKnjizi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_view = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_new_temp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_brisi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_RasporedTroskova = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_AVR = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_PVR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_suprotno = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Virmani = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_update_opis = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGKM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colGKM_KONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colK_OPISKONTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObrJedNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DUGUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_POTRAZUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKnjizeno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PDVOsnovicaIzlaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PDVOsnovicaUlaz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PDVIznos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PDVKnjiga = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PROTUKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProtukonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPOMENA1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPOMENA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPOMENA3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colK_TIPKONTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_GRADID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_VRSTAUNOSA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_VEZNIID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_SALDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVEZNIDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFlex1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFlex2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        CType(Me.SplitContainer.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        CType(Me.pnlSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSaldo.SuspendLayout()
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupObrasci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayout.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(3, 63)
        Me.SplitContainer.Name = "SplitContainer"
        Me.SplitContainer.Panel1.CaptionLocation = DevExpress.Utils.Locations.Right
        Me.SplitContainer.Panel1.Controls.Add(Me.pnlSaldo)
        Me.SplitContainer.Panel1.Controls.Add(Me.GCCTree)
        Me.SplitContainer.Panel1.MinSize = 120
        Me.SplitContainer.Panel1.ShowCaption = True
        Me.SplitContainer.Panel1.Text = "Panel1"
        Me.SplitContainer.Panel2.Controls.Add(Me.comboOpcije)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnNovi)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnObrasci)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnServisi)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnIzmjeni)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnKnjizi)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnPrint)
        Me.SplitContainer.Panel2.Controls.Add(Me.GCC)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnIzlaz)
        Me.SplitContainer.Panel2.Text = "Panel2"
        Me.SplitContainer.Size = New System.Drawing.Size(1098, 617)
        Me.SplitContainer.SplitterPosition = 190
        Me.SplitContainer.TabIndex = 0
        Me.SplitContainer.Text = "SplitContainerControl1"
        '
        'pnlSaldo
        '
        Me.pnlSaldo.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.pnlSaldo.Appearance.Options.UseBackColor = True
        Me.pnlSaldo.Controls.Add(Me.lbnSaldo)
        Me.pnlSaldo.Controls.Add(Me.lbnPotrazuje)
        Me.pnlSaldo.Controls.Add(Me.lbnDuguje)
        Me.pnlSaldo.Controls.Add(Me.lblSaldo)
        Me.pnlSaldo.Controls.Add(Me.lblPotrazuje)
        Me.pnlSaldo.Controls.Add(Me.lblDuguje)
        Me.pnlSaldo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlSaldo.Location = New System.Drawing.Point(0, 551)
        Me.pnlSaldo.Name = "pnlSaldo"
        Me.pnlSaldo.Size = New System.Drawing.Size(190, 66)
        Me.pnlSaldo.TabIndex = 1
        '
        'lbnSaldo
        '
        Me.lbnSaldo.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lbnSaldo.Appearance.Options.UseTextOptions = True
        Me.lbnSaldo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnSaldo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSaldo.Location = New System.Drawing.Point(67, 44)
        Me.lbnSaldo.Name = "lbnSaldo"
        Me.lbnSaldo.Size = New System.Drawing.Size(118, 13)
        Me.lbnSaldo.TabIndex = 5
        Me.lbnSaldo.Text = "0"
        '
        'lbnPotrazuje
        '
        Me.lbnPotrazuje.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lbnPotrazuje.Appearance.Options.UseTextOptions = True
        Me.lbnPotrazuje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnPotrazuje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnPotrazuje.Location = New System.Drawing.Point(67, 26)
        Me.lbnPotrazuje.Name = "lbnPotrazuje"
        Me.lbnPotrazuje.Size = New System.Drawing.Size(118, 13)
        Me.lbnPotrazuje.TabIndex = 4
        Me.lbnPotrazuje.Text = "0"
        '
        'lbnDuguje
        '
        Me.lbnDuguje.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lbnDuguje.Appearance.Options.UseTextOptions = True
        Me.lbnDuguje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnDuguje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnDuguje.Location = New System.Drawing.Point(67, 8)
        Me.lbnDuguje.Name = "lbnDuguje"
        Me.lbnDuguje.Size = New System.Drawing.Size(118, 13)
        Me.lbnDuguje.TabIndex = 3
        Me.lbnDuguje.Text = "0"
        '
        'lblSaldo
        '
        Me.lblSaldo.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.lblSaldo.Location = New System.Drawing.Point(5, 44)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(36, 13)
        Me.lblSaldo.TabIndex = 2
        Me.lblSaldo.Text = "lblSaldo"
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.lblPotrazuje.Location = New System.Drawing.Point(5, 26)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Size = New System.Drawing.Size(56, 13)
        Me.lblPotrazuje.TabIndex = 1
        Me.lblPotrazuje.Text = "lblPotrazuje"
        '
        'lblDuguje
        '
        Me.lblDuguje.Location = New System.Drawing.Point(5, 8)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Size = New System.Drawing.Size(44, 13)
        Me.lblDuguje.TabIndex = 0
        Me.lblDuguje.Text = "lblDuguje"
        '
        'GCCTree
        '
        Me.GCCTree.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GCCTree.Location = New System.Drawing.Point(0, 0)
        Me.GCCTree.MainView = Me.GViewTree
        Me.GCCTree.MenuManager = Me.BarManager1
        Me.GCCTree.Name = "GCCTree"
        Me.GCCTree.Size = New System.Drawing.Size(190, 553)
        Me.GCCTree.TabIndex = 0
        Me.GCCTree.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewTree})
        '
        'GViewTree
        '
        Me.GViewTree.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.collGKM_VN, Me.collGKM_NALOG, Me.collGKM_DATNALOG, Me.collLokalniID, Me.collGKM_GODINA})
        Me.GViewTree.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewTree.GridControl = Me.GCCTree
        Me.GViewTree.Name = "GViewTree"
        Me.GViewTree.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GViewTree.OptionsMenu.EnableColumnMenu = False
        Me.GViewTree.OptionsMenu.EnableFooterMenu = False
        Me.GViewTree.OptionsMenu.EnableGroupPanelMenu = False
        Me.GViewTree.OptionsSelection.MultiSelect = True
        Me.GViewTree.OptionsView.ShowAutoFilterRow = True
        Me.GViewTree.OptionsView.ShowGroupPanel = False
        Me.GViewTree.OptionsView.ShowIndicator = False
        '
        'collGKM_VN
        '
        Me.collGKM_VN.Caption = "vn"
        Me.collGKM_VN.FieldName = "GKM_VN"
        Me.collGKM_VN.Name = "collGKM_VN"
        Me.collGKM_VN.OptionsColumn.AllowEdit = False
        Me.collGKM_VN.OptionsColumn.AllowFocus = False
        Me.collGKM_VN.OptionsColumn.FixedWidth = True
        Me.collGKM_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.collGKM_VN.Visible = True
        Me.collGKM_VN.VisibleIndex = 0
        Me.collGKM_VN.Width = 40
        '
        'collGKM_NALOG
        '
        Me.collGKM_NALOG.Caption = "nalog"
        Me.collGKM_NALOG.FieldName = "GKM_NALOG"
        Me.collGKM_NALOG.Name = "collGKM_NALOG"
        Me.collGKM_NALOG.OptionsColumn.AllowEdit = False
        Me.collGKM_NALOG.OptionsColumn.AllowFocus = False
        Me.collGKM_NALOG.OptionsColumn.FixedWidth = True
        Me.collGKM_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.collGKM_NALOG.Visible = True
        Me.collGKM_NALOG.VisibleIndex = 1
        Me.collGKM_NALOG.Width = 50
        '
        'collGKM_DATNALOG
        '
        Me.collGKM_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.collGKM_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collGKM_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.collGKM_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collGKM_DATNALOG.Caption = "datum"
        Me.collGKM_DATNALOG.FieldName = "GKM_DATNALOG"
        Me.collGKM_DATNALOG.Name = "collGKM_DATNALOG"
        Me.collGKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.collGKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.collGKM_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.collGKM_DATNALOG.Visible = True
        Me.collGKM_DATNALOG.VisibleIndex = 2
        Me.collGKM_DATNALOG.Width = 96
        '
        'collLokalniID
        '
        Me.collLokalniID.Caption = "lokalniID"
        Me.collLokalniID.FieldName = "LokalniID"
        Me.collLokalniID.Name = "collLokalniID"
        Me.collLokalniID.OptionsColumn.AllowEdit = False
        Me.collLokalniID.OptionsColumn.AllowFocus = False
        Me.collLokalniID.OptionsColumn.ShowInCustomizationForm = False
        Me.collLokalniID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'collGKM_GODINA
        '
        Me.collGKM_GODINA.Caption = "godina"
        Me.collGKM_GODINA.FieldName = "GKM_GODINA"
        Me.collGKM_GODINA.Name = "collGKM_GODINA"
        Me.collGKM_GODINA.OptionsColumn.AllowEdit = False
        Me.collGKM_GODINA.OptionsColumn.AllowFocus = False
        Me.collGKM_GODINA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.collGKM_GODINA.OptionsColumn.ShowInCustomizationForm = False
        Me.collGKM_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnZakljucnaKnjizenja, Me.btnPreknjizavanje, Me.btnNoviNalogBlagajne, Me.btnNoviUnosPoShemi, Me.btnDetaljiKnjizenja, Me.btnBlagajnickiKM, Me.btnNalogUplate, Me.btnKreiranjeShemeKnjizenja, Me.btnNastavakKnjizenja, Me.BarButtonItem1, Me.btnImportIzvoda, Me.btnBlagajnickiII, Me.btnNalogUplateII, Me.btnNovireal, Me.btnNoviGalrania, Me.btnNalogUplateIII, Me.btnNoviProsireni, Me.btnNalogUplateUI, Me.btnNalogUplateUI2, Me.btnUplataKredita, Me.btnImportSyvozaKUF, Me.btnNalogUplateTek, Me.btnImportSyvozaKIF})
        Me.BarManager1.MaxItemId = 28
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1104, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 683)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1104, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 683)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1104, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 683)
        '
        'btnZakljucnaKnjizenja
        '
        Me.btnZakljucnaKnjizenja.Caption = "zakljucna knjizenja"
        Me.btnZakljucnaKnjizenja.Id = 2
        Me.btnZakljucnaKnjizenja.ImageOptions.Image = CType(resources.GetObject("btnZakljucnaKnjizenja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnZakljucnaKnjizenja.Name = "btnZakljucnaKnjizenja"
        '
        'btnPreknjizavanje
        '
        Me.btnPreknjizavanje.Caption = "preknjizavanje"
        Me.btnPreknjizavanje.Id = 3
        Me.btnPreknjizavanje.ImageOptions.Image = CType(resources.GetObject("btnPreknjizavanje.ImageOptions.Image"), System.Drawing.Image)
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
        Me.btnBlagajnickiKM.ImageOptions.Image = CType(resources.GetObject("btnBlagajnickiKM.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBlagajnickiKM.Name = "btnBlagajnickiKM"
        '
        'btnNalogUplate
        '
        Me.btnNalogUplate.Caption = "btnNalogUplate"
        Me.btnNalogUplate.Id = 9
        Me.btnNalogUplate.ImageOptions.Image = CType(resources.GetObject("btnNalogUplate.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNalogUplate.Name = "btnNalogUplate"
        '
        'btnKreiranjeShemeKnjizenja
        '
        Me.btnKreiranjeShemeKnjizenja.Caption = "kreiranje sheme knjizenja"
        Me.btnKreiranjeShemeKnjizenja.Id = 12
        Me.btnKreiranjeShemeKnjizenja.ImageOptions.Image = CType(resources.GetObject("btnKreiranjeShemeKnjizenja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKreiranjeShemeKnjizenja.Name = "btnKreiranjeShemeKnjizenja"
        '
        'btnNastavakKnjizenja
        '
        Me.btnNastavakKnjizenja.Caption = "nastavak knjiženja na otvorenom nalogu"
        Me.btnNastavakKnjizenja.Id = 13
        Me.btnNastavakKnjizenja.ImageOptions.Image = CType(resources.GetObject("btnNastavakKnjizenja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNastavakKnjizenja.Name = "btnNastavakKnjizenja"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 14
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnImportIzvoda
        '
        Me.btnImportIzvoda.Caption = "btnImportIzvoda"
        Me.btnImportIzvoda.Id = 15
        Me.btnImportIzvoda.ImageOptions.Image = CType(resources.GetObject("btnImportIzvoda.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportIzvoda.Name = "btnImportIzvoda"
        '
        'btnBlagajnickiII
        '
        Me.btnBlagajnickiII.Caption = "btnBlagajnickiII"
        Me.btnBlagajnickiII.Id = 16
        Me.btnBlagajnickiII.ImageOptions.Image = CType(resources.GetObject("btnBlagajnickiII.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBlagajnickiII.Name = "btnBlagajnickiII"
        '
        'btnNalogUplateII
        '
        Me.btnNalogUplateII.Caption = "btnNalogUplateII"
        Me.btnNalogUplateII.Id = 17
        Me.btnNalogUplateII.ImageOptions.Image = CType(resources.GetObject("btnNalogUplateII.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNalogUplateII.Name = "btnNalogUplateII"
        '
        'btnNovireal
        '
        Me.btnNovireal.Caption = "novi real"
        Me.btnNovireal.Id = 18
        Me.btnNovireal.ImageOptions.Image = CType(resources.GetObject("btnNovireal.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNovireal.Name = "btnNovireal"
        '
        'btnNoviGalrania
        '
        Me.btnNoviGalrania.Caption = "novi galrania"
        Me.btnNoviGalrania.Id = 19
        Me.btnNoviGalrania.ImageOptions.Image = CType(resources.GetObject("btnNoviGalrania.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNoviGalrania.Name = "btnNoviGalrania"
        '
        'btnNalogUplateIII
        '
        Me.btnNalogUplateIII.Caption = "btnNalogUplateIII"
        Me.btnNalogUplateIII.Id = 20
        Me.btnNalogUplateIII.ImageOptions.Image = CType(resources.GetObject("btnNalogUplateIII.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNalogUplateIII.Name = "btnNalogUplateIII"
        '
        'btnNoviProsireni
        '
        Me.btnNoviProsireni.Caption = "novi prosireni"
        Me.btnNoviProsireni.Id = 21
        Me.btnNoviProsireni.ImageOptions.Image = CType(resources.GetObject("btnNoviProsireni.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNoviProsireni.Name = "btnNoviProsireni"
        '
        'btnNalogUplateUI
        '
        Me.btnNalogUplateUI.Caption = "btnNalogUplateUI"
        Me.btnNalogUplateUI.Id = 22
        Me.btnNalogUplateUI.ImageOptions.Image = CType(resources.GetObject("btnNalogUplateUI.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNalogUplateUI.Name = "btnNalogUplateUI"
        '
        'btnNalogUplateUI2
        '
        Me.btnNalogUplateUI2.Caption = "btnNalogUplateUI2"
        Me.btnNalogUplateUI2.Id = 23
        Me.btnNalogUplateUI2.ImageOptions.Image = CType(resources.GetObject("btnNalogUplateUI2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNalogUplateUI2.Name = "btnNalogUplateUI2"
        '
        'btnUplataKredita
        '
        Me.btnUplataKredita.Caption = "btnUplataKredita"
        Me.btnUplataKredita.Id = 24
        Me.btnUplataKredita.Name = "btnUplataKredita"
        '
        'btnImportSyvozaKUF
        '
        Me.btnImportSyvozaKUF.Caption = "Import e-SLOG KUF"
        Me.btnImportSyvozaKUF.Id = 25
        Me.btnImportSyvozaKUF.ImageOptions.Image = CType(resources.GetObject("btnImportSyvozaKUF.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportSyvozaKUF.Name = "btnImportSyvozaKUF"
        '
        'btnNalogUplateTek
        '
        Me.btnNalogUplateTek.Caption = "btnNalogUplateTek"
        Me.btnNalogUplateTek.Id = 26
        Me.btnNalogUplateTek.Name = "btnNalogUplateTek"
        '
        'btnImportSyvozaKIF
        '
        Me.btnImportSyvozaKIF.Caption = "Import e-SLOG KIF"
        Me.btnImportSyvozaKIF.Id = 27
        Me.btnImportSyvozaKIF.ImageOptions.Image = CType(resources.GetObject("btnImportSyvozaKIF.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportSyvozaKIF.Name = "btnImportSyvozaKIF"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnNovi.DropDownControl = Me.PopupNovi
        Me.btnNovi.Location = New System.Drawing.Point(808, 392)
        Me.btnNovi.Name = "btnNovi"
        Me.BarManager1.SetPopupContextMenu(Me.btnNovi, Me.PopupNovi)
        Me.btnNovi.Size = New System.Drawing.Size(90, 32)
        Me.btnNovi.TabIndex = 1
        Me.btnNovi.Text = "novi"
        '
        'PopupNovi
        '
        Me.PopupNovi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNastavakKnjizenja), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNoviNalogBlagajne), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNoviUnosPoShemi), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNovireal), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNoviGalrania), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNoviProsireni)})
        Me.PopupNovi.Manager = Me.BarManager1
        Me.PopupNovi.Name = "PopupNovi"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(808, 354)
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(90, 32)
        Me.btnServisi.TabIndex = 0
        Me.btnServisi.Text = "servisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnKreiranjeShemeKnjizenja), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportSyvozaKUF, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportSyvozaKIF), New DevExpress.XtraBars.LinkPersistInfo(Me.btnZakljucnaKnjizenja, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnPreknjizavanje), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImportIzvoda)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'btnObrasci
        '
        Me.btnObrasci.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnObrasci.DropDownControl = Me.PopupObrasci
        Me.btnObrasci.Location = New System.Drawing.Point(808, 468)
        Me.btnObrasci.Name = "btnObrasci"
        Me.BarManager1.SetPopupContextMenu(Me.btnObrasci, Me.PopupObrasci)
        Me.btnObrasci.Size = New System.Drawing.Size(90, 32)
        Me.btnObrasci.TabIndex = 3
        Me.btnObrasci.Text = "obrasci"
        '
        'PopupObrasci
        '
        Me.PopupObrasci.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnDetaljiKnjizenja), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBlagajnickiKM, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnBlagajnickiII), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogUplate, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogUplateII), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogUplateIII), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogUplateUI, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogUplateUI2), New DevExpress.XtraBars.LinkPersistInfo(Me.btnUplataKredita, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnNalogUplateTek, True)})
        Me.PopupObrasci.Manager = Me.BarManager1
        Me.PopupObrasci.Name = "PopupObrasci"
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(875, 3)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 38
        Me.comboOpcije.Properties.SmallImages = Me.imlDoc
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 23
        '
        'imlDoc
        '
        Me.imlDoc.ImageStream = CType(resources.GetObject("imlDoc.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlDoc.TransparentColor = System.Drawing.Color.Transparent
        Me.imlDoc.Images.SetKeyName(0, "transparentna.png")
        Me.imlDoc.Images.SetKeyName(1, "icon_attachment.gif")
        Me.imlDoc.Images.SetKeyName(2, "doc_excel_16.png")
        Me.imlDoc.Images.SetKeyName(3, "doc_image.png")
        Me.imlDoc.Images.SetKeyName(4, "doc_pdf_16.png")
        Me.imlDoc.Images.SetKeyName(5, "doc_txt_16.png")
        Me.imlDoc.Images.SetKeyName(6, "doc_word_16.png")
        Me.imlDoc.Images.SetKeyName(7, "doc_zip.png")
        Me.imlDoc.Images.SetKeyName(8, "arrow_left_16.png")
        Me.imlDoc.Images.SetKeyName(9, "arrow_right_16.png")
        Me.imlDoc.Images.SetKeyName(10, "doc_excel_16.png")
        Me.imlDoc.Images.SetKeyName(11, "Opera16.jpg")
        Me.imlDoc.Images.SetKeyName(12, "diners_16.png")
        Me.imlDoc.Images.SetKeyName(13, "XML_16.png")
        Me.imlDoc.Images.SetKeyName(14, "doc_txt_16.png")
        Me.imlDoc.Images.SetKeyName(15, "autofit_16.png")
        Me.imlDoc.Images.SetKeyName(16, "restore_16.png")
        Me.imlDoc.Images.SetKeyName(17, "save_16.png")
        Me.imlDoc.Images.SetKeyName(18, "StarCafe_16.png")
        Me.imlDoc.Images.SetKeyName(19, "brand.png")
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnIzmjeni.Location = New System.Drawing.Point(808, 430)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(90, 32)
        Me.btnIzmjeni.TabIndex = 2
        Me.btnIzmjeni.Text = "izmjeni"
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnKnjizi.Location = New System.Drawing.Point(808, 506)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(90, 32)
        Me.btnKnjizi.TabIndex = 4
        Me.btnKnjizi.Text = "knjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnPrint.Location = New System.Drawing.Point(808, 544)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 32)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "print"
        '
        'GCC
        '
        Me.GCC.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GCC.ContextMenuStrip = Me.cm
        Me.GCC.Location = New System.Drawing.Point(0, 0)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCC.Size = New System.Drawing.Size(797, 617)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView, Me.GridView2})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripSeparator1, Me.cm_new, Me.cm_new_temp, Me.ToolStripSeparator2, Me.cm_brisi, Me.ToolStripMenuItem1, Me.cm_RasporedTroskova, Me.ToolStripMenuItem2, Me.cm_AVR, Me.cm_PVR, Me.ToolStripMenuItem3, Me.cm_suprotno, Me.cm_Virmani, Me.ToolStripSeparator3, Me.cm_update_opis})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(192, 260)
        '
        'cm_view
        '
        Me.cm_view.Checked = True
        Me.cm_view.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(191, 22)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(191, 22)
        Me.cm_new.Text = "cm_new"
        '
        'cm_new_temp
        '
        Me.cm_new_temp.Image = CType(resources.GetObject("cm_new_temp.Image"), System.Drawing.Image)
        Me.cm_new_temp.Name = "cm_new_temp"
        Me.cm_new_temp.Size = New System.Drawing.Size(191, 22)
        Me.cm_new_temp.Text = "cm_new_temp"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'cm_brisi
        '
        Me.cm_brisi.Image = CType(resources.GetObject("cm_brisi.Image"), System.Drawing.Image)
        Me.cm_brisi.Name = "cm_brisi"
        Me.cm_brisi.Size = New System.Drawing.Size(191, 22)
        Me.cm_brisi.Text = "cm_brisi"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(188, 6)
        '
        'cm_RasporedTroskova
        '
        Me.cm_RasporedTroskova.Image = CType(resources.GetObject("cm_RasporedTroskova.Image"), System.Drawing.Image)
        Me.cm_RasporedTroskova.Name = "cm_RasporedTroskova"
        Me.cm_RasporedTroskova.Size = New System.Drawing.Size(191, 22)
        Me.cm_RasporedTroskova.Text = "cm_RasporedTroskova"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(188, 6)
        '
        'cm_AVR
        '
        Me.cm_AVR.Image = CType(resources.GetObject("cm_AVR.Image"), System.Drawing.Image)
        Me.cm_AVR.Name = "cm_AVR"
        Me.cm_AVR.Size = New System.Drawing.Size(191, 22)
        Me.cm_AVR.Text = "AVR"
        '
        'cm_PVR
        '
        Me.cm_PVR.Image = CType(resources.GetObject("cm_PVR.Image"), System.Drawing.Image)
        Me.cm_PVR.Name = "cm_PVR"
        Me.cm_PVR.Size = New System.Drawing.Size(191, 22)
        Me.cm_PVR.Text = "PVR"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(188, 6)
        '
        'cm_suprotno
        '
        Me.cm_suprotno.Name = "cm_suprotno"
        Me.cm_suprotno.Size = New System.Drawing.Size(191, 22)
        Me.cm_suprotno.Text = "cm_suprotno"
        '
        'cm_Virmani
        '
        Me.cm_Virmani.Name = "cm_Virmani"
        Me.cm_Virmani.Size = New System.Drawing.Size(191, 22)
        Me.cm_Virmani.Text = "cm_Virmani"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(188, 6)
        '
        'cm_update_opis
        '
        Me.cm_update_opis.Name = "cm_update_opis"
        Me.cm_update_opis.Size = New System.Drawing.Size(191, 22)
        Me.cm_update_opis.Text = "cm_update_opis"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGKM_ID, Me.col_DOCFLAG, Me.colGKM_KONTO, Me.colK_OPISKONTA, Me.colGKM_OBRJED, Me.colObrJedNaziv, Me.colGKM_PARTNER, Me.colPARTNER, Me.colGKM_VN, Me.colGKM_NALOG, Me.colGKM_DATNALOG, Me.colGKM_DOK, Me.colGKM_DATDOK, Me.colGKM_DUGUJE, Me.colGKM_POTRAZUJE, Me.colGKM_OPIS, Me.colGKM_DPO, Me.colKnjizeno, Me.colGKM_PDVOsnovicaIzlaz, Me.colGKM_PDVOsnovicaUlaz, Me.colGKM_PDVIznos, Me.colGKM_PDVKnjiga, Me.colGKM_PROTUKONTO, Me.colProtukonto, Me.colGKM_OPOMENA1, Me.colGKM_OPOMENA2, Me.colGKM_OPOMENA3, Me.colGKM_DDC, Me.coldatum_vrijeme, Me.colK_TIPKONTA, Me.colGKM_GRADID, Me.colGKM_VRSTAUNOSA, Me.colGKM_VEZNIID, Me.colGKM_SALDO, Me.colVEZNIDOK, Me.colFlex1, Me.colFlex2})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_DUGUJE", Me.colGKM_DUGUJE, "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.GView.Name = "GView"
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsMenu.EnableColumnMenu = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colGKM_ID
        '
        Me.colGKM_ID.Caption = "ID"
        Me.colGKM_ID.FieldName = "GKM_ID"
        Me.colGKM_ID.Name = "colGKM_ID"
        Me.colGKM_ID.OptionsColumn.AllowEdit = False
        Me.colGKM_ID.OptionsColumn.AllowFocus = False
        Me.colGKM_ID.OptionsFilter.AllowFilter = False
        Me.colGKM_ID.Width = 200
        '
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "doc flag"
        Me.col_DOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.col_DOCFLAG.Name = "col_DOCFLAG"
        Me.col_DOCFLAG.OptionsColumn.AllowEdit = False
        Me.col_DOCFLAG.OptionsColumn.AllowFocus = False
        Me.col_DOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMove = False
        Me.col_DOCFLAG.OptionsColumn.AllowShowHide = False
        Me.col_DOCFLAG.OptionsColumn.AllowSize = False
        Me.col_DOCFLAG.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.FixedWidth = True
        Me.col_DOCFLAG.OptionsColumn.ShowCaption = False
        Me.col_DOCFLAG.OptionsFilter.AllowFilter = False
        Me.col_DOCFLAG.Visible = True
        Me.col_DOCFLAG.VisibleIndex = 0
        Me.col_DOCFLAG.Width = 20
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("txt", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
        '
        'colGKM_KONTO
        '
        Me.colGKM_KONTO.Caption = "konto"
        Me.colGKM_KONTO.FieldName = "GKM_KONTO"
        Me.colGKM_KONTO.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colGKM_KONTO.Name = "colGKM_KONTO"
        Me.colGKM_KONTO.OptionsColumn.AllowEdit = False
        Me.colGKM_KONTO.OptionsColumn.AllowFocus = False
        Me.colGKM_KONTO.OptionsColumn.FixedWidth = True
        Me.colGKM_KONTO.OptionsFilter.AllowFilter = False
        Me.colGKM_KONTO.Visible = True
        Me.colGKM_KONTO.VisibleIndex = 1
        '
        'colK_OPISKONTA
        '
        Me.colK_OPISKONTA.Caption = "opis konta"
        Me.colK_OPISKONTA.FieldName = "K_OPISKONTA"
        Me.colK_OPISKONTA.Name = "colK_OPISKONTA"
        Me.colK_OPISKONTA.OptionsColumn.AllowEdit = False
        Me.colK_OPISKONTA.OptionsColumn.AllowFocus = False
        Me.colK_OPISKONTA.OptionsFilter.AllowFilter = False
        '
        'colGKM_OBRJED
        '
        Me.colGKM_OBRJED.Caption = "obrjed"
        Me.colGKM_OBRJED.FieldName = "GKM_OBRJED"
        Me.colGKM_OBRJED.Name = "colGKM_OBRJED"
        Me.colGKM_OBRJED.OptionsColumn.AllowEdit = False
        Me.colGKM_OBRJED.OptionsColumn.AllowFocus = False
        Me.colGKM_OBRJED.OptionsFilter.AllowFilter = False
        Me.colGKM_OBRJED.Visible = True
        Me.colGKM_OBRJED.VisibleIndex = 8
        Me.colGKM_OBRJED.Width = 80
        '
        'colObrJedNaziv
        '
        Me.colObrJedNaziv.Caption = "ObrJedNaziv"
        Me.colObrJedNaziv.FieldName = "ObrJedNaziv"
        Me.colObrJedNaziv.Name = "colObrJedNaziv"
        Me.colObrJedNaziv.OptionsColumn.AllowEdit = False
        Me.colObrJedNaziv.OptionsColumn.AllowFocus = False
        Me.colObrJedNaziv.OptionsFilter.AllowFilter = False
        '
        'colGKM_PARTNER
        '
        Me.colGKM_PARTNER.Caption = "partner"
        Me.colGKM_PARTNER.FieldName = "GKM_PARTNER"
        Me.colGKM_PARTNER.Name = "colGKM_PARTNER"
        Me.colGKM_PARTNER.OptionsColumn.AllowEdit = False
        Me.colGKM_PARTNER.OptionsColumn.AllowFocus = False
        Me.colGKM_PARTNER.OptionsFilter.AllowFilter = False
        Me.colGKM_PARTNER.Visible = True
        Me.colGKM_PARTNER.VisibleIndex = 2
        Me.colGKM_PARTNER.Width = 85
        '
        'colPARTNER
        '
        Me.colPARTNER.Caption = "partner"
        Me.colPARTNER.FieldName = "Partner"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsFilter.AllowFilter = False
        '
        'colGKM_VN
        '
        Me.colGKM_VN.Caption = "vn"
        Me.colGKM_VN.FieldName = "GKM_VN"
        Me.colGKM_VN.Name = "colGKM_VN"
        Me.colGKM_VN.OptionsColumn.AllowEdit = False
        Me.colGKM_VN.OptionsColumn.AllowFocus = False
        Me.colGKM_VN.OptionsColumn.ShowInCustomizationForm = False
        Me.colGKM_VN.OptionsFilter.AllowFilter = False
        '
        'colGKM_NALOG
        '
        Me.colGKM_NALOG.Caption = "nalog"
        Me.colGKM_NALOG.FieldName = "GKM_NALOG"
        Me.colGKM_NALOG.Name = "colGKM_NALOG"
        Me.colGKM_NALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_NALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_NALOG.OptionsColumn.ShowInCustomizationForm = False
        Me.colGKM_NALOG.OptionsFilter.AllowFilter = False
        '
        'colGKM_DATNALOG
        '
        Me.colGKM_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATNALOG.Caption = "datnalog"
        Me.colGKM_DATNALOG.FieldName = "GKM_DATNALOG"
        Me.colGKM_DATNALOG.Name = "colGKM_DATNALOG"
        Me.colGKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_DATNALOG.OptionsColumn.ShowInCustomizationForm = False
        Me.colGKM_DATNALOG.OptionsFilter.AllowFilter = False
        '
        'colGKM_DOK
        '
        Me.colGKM_DOK.Caption = "dok"
        Me.colGKM_DOK.FieldName = "GKM_DOK"
        Me.colGKM_DOK.Name = "colGKM_DOK"
        Me.colGKM_DOK.OptionsColumn.AllowEdit = False
        Me.colGKM_DOK.OptionsColumn.AllowFocus = False
        Me.colGKM_DOK.OptionsFilter.AllowFilter = False
        Me.colGKM_DOK.Visible = True
        Me.colGKM_DOK.VisibleIndex = 3
        '
        'colGKM_DATDOK
        '
        Me.colGKM_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DATDOK.Caption = "datdok"
        Me.colGKM_DATDOK.FieldName = "GKM_DATDOK"
        Me.colGKM_DATDOK.Name = "colGKM_DATDOK"
        Me.colGKM_DATDOK.OptionsColumn.AllowEdit = False
        Me.colGKM_DATDOK.OptionsColumn.AllowFocus = False
        Me.colGKM_DATDOK.OptionsFilter.AllowFilter = False
        Me.colGKM_DATDOK.Visible = True
        Me.colGKM_DATDOK.VisibleIndex = 4
        '
        'colGKM_DUGUJE
        '
        Me.colGKM_DUGUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DUGUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_DUGUJE.Caption = "duguje"
        Me.colGKM_DUGUJE.DisplayFormat.FormatString = "n2"
        Me.colGKM_DUGUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_DUGUJE.FieldName = "GKM_DUGUJE"
        Me.colGKM_DUGUJE.Name = "colGKM_DUGUJE"
        Me.colGKM_DUGUJE.OptionsColumn.AllowEdit = False
        Me.colGKM_DUGUJE.OptionsColumn.AllowFocus = False
        Me.colGKM_DUGUJE.OptionsFilter.AllowFilter = False
        Me.colGKM_DUGUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_DUGUJE", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colGKM_DUGUJE.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colGKM_DUGUJE.Visible = True
        Me.colGKM_DUGUJE.VisibleIndex = 5
        '
        'colGKM_POTRAZUJE
        '
        Me.colGKM_POTRAZUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_POTRAZUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_POTRAZUJE.Caption = "potrazuje"
        Me.colGKM_POTRAZUJE.DisplayFormat.FormatString = "n2"
        Me.colGKM_POTRAZUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_POTRAZUJE.FieldName = "GKM_POTRAZUJE"
        Me.colGKM_POTRAZUJE.Name = "colGKM_POTRAZUJE"
        Me.colGKM_POTRAZUJE.OptionsColumn.AllowEdit = False
        Me.colGKM_POTRAZUJE.OptionsColumn.AllowFocus = False
        Me.colGKM_POTRAZUJE.OptionsFilter.AllowFilter = False
        Me.colGKM_POTRAZUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_POTRAZUJE", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colGKM_POTRAZUJE.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colGKM_POTRAZUJE.Visible = True
        Me.colGKM_POTRAZUJE.VisibleIndex = 6
        '
        'colGKM_OPIS
        '
        Me.colGKM_OPIS.Caption = "opis"
        Me.colGKM_OPIS.FieldName = "GKM_OPIS"
        Me.colGKM_OPIS.Name = "colGKM_OPIS"
        Me.colGKM_OPIS.OptionsColumn.AllowEdit = False
        Me.colGKM_OPIS.OptionsColumn.AllowFocus = False
        Me.colGKM_OPIS.OptionsFilter.AllowFilter = False
        Me.colGKM_OPIS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_SALDO", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colGKM_OPIS.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colGKM_OPIS.Visible = True
        Me.colGKM_OPIS.VisibleIndex = 7
        Me.colGKM_OPIS.Width = 100
        '
        'colGKM_DPO
        '
        Me.colGKM_DPO.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_DPO.Caption = "dpo"
        Me.colGKM_DPO.FieldName = "GKM_DPO"
        Me.colGKM_DPO.Name = "colGKM_DPO"
        Me.colGKM_DPO.OptionsColumn.AllowEdit = False
        Me.colGKM_DPO.OptionsColumn.AllowFocus = False
        Me.colGKM_DPO.OptionsFilter.AllowFilter = False
        '
        'colKnjizeno
        '
        Me.colKnjizeno.Caption = "knjizeno"
        Me.colKnjizeno.FieldName = "GKM_KNJIZENO"
        Me.colKnjizeno.Name = "colKnjizeno"
        Me.colKnjizeno.OptionsColumn.AllowEdit = False
        Me.colKnjizeno.OptionsColumn.AllowFocus = False
        Me.colKnjizeno.OptionsColumn.ShowInCustomizationForm = False
        Me.colKnjizeno.OptionsFilter.AllowFilter = False
        '
        'colGKM_PDVOsnovicaIzlaz
        '
        Me.colGKM_PDVOsnovicaIzlaz.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_PDVOsnovicaIzlaz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_PDVOsnovicaIzlaz.Caption = "osnovica izlaz"
        Me.colGKM_PDVOsnovicaIzlaz.DisplayFormat.FormatString = "n2"
        Me.colGKM_PDVOsnovicaIzlaz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_PDVOsnovicaIzlaz.FieldName = "GKM_PDVOSNOVICAIZLAZ"
        Me.colGKM_PDVOsnovicaIzlaz.Name = "colGKM_PDVOsnovicaIzlaz"
        Me.colGKM_PDVOsnovicaIzlaz.OptionsColumn.AllowEdit = False
        Me.colGKM_PDVOsnovicaIzlaz.OptionsColumn.AllowFocus = False
        Me.colGKM_PDVOsnovicaIzlaz.OptionsFilter.AllowFilter = False
        '
        'colGKM_PDVOsnovicaUlaz
        '
        Me.colGKM_PDVOsnovicaUlaz.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_PDVOsnovicaUlaz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_PDVOsnovicaUlaz.Caption = "osnovica ulaz"
        Me.colGKM_PDVOsnovicaUlaz.DisplayFormat.FormatString = "n2"
        Me.colGKM_PDVOsnovicaUlaz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_PDVOsnovicaUlaz.FieldName = "GKM_PDVOSNOVICAULAZ"
        Me.colGKM_PDVOsnovicaUlaz.Name = "colGKM_PDVOsnovicaUlaz"
        Me.colGKM_PDVOsnovicaUlaz.OptionsColumn.AllowEdit = False
        Me.colGKM_PDVOsnovicaUlaz.OptionsColumn.AllowFocus = False
        Me.colGKM_PDVOsnovicaUlaz.OptionsFilter.AllowFilter = False
        '
        'colGKM_PDVIznos
        '
        Me.colGKM_PDVIznos.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_PDVIznos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_PDVIznos.Caption = "pdv"
        Me.colGKM_PDVIznos.DisplayFormat.FormatString = "n2"
        Me.colGKM_PDVIznos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_PDVIznos.FieldName = "GKM_PDVIZNOS"
        Me.colGKM_PDVIznos.Name = "colGKM_PDVIznos"
        Me.colGKM_PDVIznos.OptionsColumn.AllowEdit = False
        Me.colGKM_PDVIznos.OptionsColumn.AllowFocus = False
        Me.colGKM_PDVIznos.OptionsFilter.AllowFilter = False
        '
        'colGKM_PDVKnjiga
        '
        Me.colGKM_PDVKnjiga.Caption = "knjiga"
        Me.colGKM_PDVKnjiga.FieldName = "GKM_PDVKNJIGA"
        Me.colGKM_PDVKnjiga.Name = "colGKM_PDVKnjiga"
        Me.colGKM_PDVKnjiga.OptionsColumn.AllowEdit = False
        Me.colGKM_PDVKnjiga.OptionsColumn.AllowFocus = False
        Me.colGKM_PDVKnjiga.OptionsFilter.AllowFilter = False
        '
        'colGKM_PROTUKONTO
        '
        Me.colGKM_PROTUKONTO.Caption = "protukonto"
        Me.colGKM_PROTUKONTO.FieldName = "GKM_PROTUKONTO"
        Me.colGKM_PROTUKONTO.Name = "colGKM_PROTUKONTO"
        Me.colGKM_PROTUKONTO.OptionsColumn.AllowEdit = False
        Me.colGKM_PROTUKONTO.OptionsColumn.AllowFocus = False
        Me.colGKM_PROTUKONTO.OptionsFilter.AllowFilter = False
        '
        'colProtukonto
        '
        Me.colProtukonto.Caption = "Protukonto"
        Me.colProtukonto.FieldName = "Protukonto"
        Me.colProtukonto.Name = "colProtukonto"
        Me.colProtukonto.OptionsColumn.AllowEdit = False
        Me.colProtukonto.OptionsColumn.AllowFocus = False
        Me.colProtukonto.OptionsFilter.AllowFilter = False
        '
        'colGKM_OPOMENA1
        '
        Me.colGKM_OPOMENA1.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_OPOMENA1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_OPOMENA1.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_OPOMENA1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_OPOMENA1.Caption = "opomena1"
        Me.colGKM_OPOMENA1.FieldName = "GKM_OPOMENA1"
        Me.colGKM_OPOMENA1.Name = "colGKM_OPOMENA1"
        Me.colGKM_OPOMENA1.OptionsColumn.AllowEdit = False
        Me.colGKM_OPOMENA1.OptionsColumn.AllowFocus = False
        Me.colGKM_OPOMENA1.OptionsFilter.AllowFilter = False
        '
        'colGKM_OPOMENA2
        '
        Me.colGKM_OPOMENA2.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_OPOMENA2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_OPOMENA2.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_OPOMENA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_OPOMENA2.Caption = "opomena2"
        Me.colGKM_OPOMENA2.FieldName = "GKM_OPOMENA2"
        Me.colGKM_OPOMENA2.Name = "colGKM_OPOMENA2"
        Me.colGKM_OPOMENA2.OptionsColumn.AllowEdit = False
        Me.colGKM_OPOMENA2.OptionsColumn.AllowFocus = False
        Me.colGKM_OPOMENA2.OptionsFilter.AllowFilter = False
        '
        'colGKM_OPOMENA3
        '
        Me.colGKM_OPOMENA3.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_OPOMENA3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_OPOMENA3.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_OPOMENA3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGKM_OPOMENA3.Caption = "opomena3"
        Me.colGKM_OPOMENA3.FieldName = "GKM_OPOMENA3"
        Me.colGKM_OPOMENA3.Name = "colGKM_OPOMENA3"
        Me.colGKM_OPOMENA3.OptionsColumn.AllowEdit = False
        Me.colGKM_OPOMENA3.OptionsColumn.AllowFocus = False
        Me.colGKM_OPOMENA3.OptionsFilter.AllowFilter = False
        '
        'colGKM_DDC
        '
        Me.colGKM_DDC.Caption = "ddc"
        Me.colGKM_DDC.FieldName = "GKM_DDC"
        Me.colGKM_DDC.Name = "colGKM_DDC"
        Me.colGKM_DDC.OptionsColumn.AllowEdit = False
        Me.colGKM_DDC.OptionsColumn.AllowFocus = False
        Me.colGKM_DDC.OptionsColumn.ShowInCustomizationForm = False
        Me.colGKM_DDC.OptionsFilter.AllowFilter = False
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.Caption = "datum_vrijeme"
        Me.coldatum_vrijeme.FieldName = "GKM_DATUM_VRIJEME"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        Me.coldatum_vrijeme.OptionsFilter.AllowFilter = False
        '
        'colK_TIPKONTA
        '
        Me.colK_TIPKONTA.Caption = "K_TIPKONTA"
        Me.colK_TIPKONTA.FieldName = "K_TIPKONTA"
        Me.colK_TIPKONTA.Name = "colK_TIPKONTA"
        Me.colK_TIPKONTA.OptionsColumn.AllowEdit = False
        Me.colK_TIPKONTA.OptionsColumn.AllowFocus = False
        Me.colK_TIPKONTA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colGKM_GRADID
        '
        Me.colGKM_GRADID.Caption = "GradID"
        Me.colGKM_GRADID.FieldName = "GKM_GRADID"
        Me.colGKM_GRADID.Name = "colGKM_GRADID"
        Me.colGKM_GRADID.OptionsColumn.AllowEdit = False
        Me.colGKM_GRADID.OptionsColumn.AllowFocus = False
        '
        'colGKM_VRSTAUNOSA
        '
        Me.colGKM_VRSTAUNOSA.Caption = "VU"
        Me.colGKM_VRSTAUNOSA.FieldName = "GKM_VRSTAUNOSA"
        Me.colGKM_VRSTAUNOSA.Name = "colGKM_VRSTAUNOSA"
        Me.colGKM_VRSTAUNOSA.OptionsColumn.AllowEdit = False
        Me.colGKM_VRSTAUNOSA.OptionsColumn.AllowFocus = False
        '
        'colGKM_VEZNIID
        '
        Me.colGKM_VEZNIID.Caption = "VezniID"
        Me.colGKM_VEZNIID.FieldName = "GKM_VEZNIID"
        Me.colGKM_VEZNIID.Name = "colGKM_VEZNIID"
        Me.colGKM_VEZNIID.OptionsColumn.AllowEdit = False
        Me.colGKM_VEZNIID.OptionsColumn.AllowFocus = False
        '
        'colGKM_SALDO
        '
        Me.colGKM_SALDO.FieldName = "GKM_SALDO"
        Me.colGKM_SALDO.Name = "colGKM_SALDO"
        Me.colGKM_SALDO.OptionsColumn.AllowEdit = False
        Me.colGKM_SALDO.OptionsColumn.AllowFocus = False
        Me.colGKM_SALDO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colVEZNIDOK
        '
        Me.colVEZNIDOK.Caption = "Vezni Dokument"
        Me.colVEZNIDOK.FieldName = "VEZNIDOK"
        Me.colVEZNIDOK.Name = "colVEZNIDOK"
        Me.colVEZNIDOK.OptionsColumn.AllowEdit = False
        Me.colVEZNIDOK.OptionsColumn.AllowFocus = False
        '
        'colFlex1
        '
        Me.colFlex1.Caption = "Flex 1"
        Me.colFlex1.FieldName = "GKM_GALRANIA"
        Me.colFlex1.Name = "colFlex1"
        Me.colFlex1.OptionsColumn.AllowEdit = False
        Me.colFlex1.OptionsColumn.AllowFocus = False
        '
        'colFlex2
        '
        Me.colFlex2.Caption = "Flex 2"
        Me.colFlex2.FieldName = "GKM_GALRANIA2"
        Me.colFlex2.Name = "colFlex2"
        Me.colFlex2.OptionsColumn.AllowEdit = False
        Me.colFlex2.OptionsColumn.AllowFocus = False
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GCC
        Me.GridView2.Name = "GridView2"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(808, 582)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "izlaz"
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 1
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Controls.Add(Me.SplitContainer, 0, 1)
        Me.TableLayout.Controls.Add(Me.PanelControl1, 0, 0)
        Me.TableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 2
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Size = New System.Drawing.Size(1104, 683)
        Me.TableLayout.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1098, 54)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(2, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(188, 54)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(8, 25)
        Me.cboGodina.MenuManager = Me.BarManager1
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 16
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.FrameResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 0
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(1035, 0)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(54, 54)
        Me.PictureEdit1.TabIndex = 0
        '
        'SaveFD
        '
        Me.SaveFD.DefaultExt = "xml"
        Me.SaveFD.FileName = "Nalozi.xml"
        Me.SaveFD.Filter = "XML Files (*.xml)|*.xml"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'GKDnevniForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1104, 683)
        Me.Controls.Add(Me.TableLayout)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("GKDnevniForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 542)
        Me.Name = "GKDnevniForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "GKDnevniForm"
        CType(Me.SplitContainer.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        CType(Me.pnlSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSaldo.ResumeLayout(False)
        Me.pnlSaldo.PerformLayout()
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupObrasci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayout.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SplitContainer As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents pnlSaldo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbnSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPotrazuje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnDuguje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPotrazuje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuguje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCCTree As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewTree As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents collGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collGKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collGKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collLokalniID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collGKM_GODINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnZakljucnaKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPreknjizavanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoviNalogBlagajne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoviUnosPoShemi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetaljiKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBlagajnickiKM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogUplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKreiranjeShemeKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNastavakKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportIzvoda As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBlagajnickiII As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogUplateII As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNovireal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoviGalrania As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogUplateIII As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoviProsireni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogUplateUI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogUplateUI2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUplataKredita As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportSyvozaKUF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogUplateTek As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportSyvozaKIF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNovi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupNovi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupServisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnObrasci As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupObrasci As DevExpress.XtraBars.PopupMenu
    Friend WithEvents comboOpcije As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents cm As ContextMenuStrip
    Friend WithEvents cm_view As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents cm_new As ToolStripMenuItem
    Friend WithEvents cm_new_temp As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents cm_brisi As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents cm_RasporedTroskova As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents cm_AVR As ToolStripMenuItem
    Friend WithEvents cm_PVR As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents cm_suprotno As ToolStripMenuItem
    Friend WithEvents cm_Virmani As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents cm_update_opis As ToolStripMenuItem
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGKM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DOCFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colGKM_KONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_OPISKONTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObrJedNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DUGUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_POTRAZUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKnjizeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PDVOsnovicaIzlaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PDVOsnovicaUlaz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PDVIznos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PDVKnjiga As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PROTUKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProtukonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPOMENA1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPOMENA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPOMENA3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_TIPKONTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_GRADID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_VRSTAUNOSA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_VEZNIID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_SALDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVEZNIDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFlex1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFlex2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayout As Global.System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
End Class
