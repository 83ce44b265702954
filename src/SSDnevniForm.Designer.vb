<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SSDnevniForm))
        Me.colSSM_DPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainer = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GCCTree = New DevExpress.XtraGrid.GridControl()
        Me.GViewTree = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.collSSM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collSSM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collSSM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collLokalniID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collSSM_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnAmortizacija = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRashod = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNastavakKnjizenja = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAmortizacijaDnevna = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNovi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupNovi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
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
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSSM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_Godina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DOCFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.imlDoc = New System.Windows.Forms.ImageList(Me.components)
        Me.colSSM_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colK_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_DUGUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_POTRAZUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_PDVIznos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_PROTUKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProtukonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSM_DDC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.TableLayout = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.SuspendLayout()
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'colSSM_DPO
        '
        Me.colSSM_DPO.AppearanceCell.Options.UseTextOptions = True
        Me.colSSM_DPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSSM_DPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colSSM_DPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSSM_DPO.Caption = "dpo"
        Me.colSSM_DPO.FieldName = "SSM_DPO"
        Me.colSSM_DPO.Name = "colSSM_DPO"
        Me.colSSM_DPO.OptionsColumn.AllowEdit = False
        Me.colSSM_DPO.OptionsColumn.AllowFocus = False
        Me.colSSM_DPO.OptionsFilter.AllowFilter = False
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(3, 63)
        Me.SplitContainer.Name = "SplitContainer"
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.CaptionLocation = DevExpress.Utils.Locations.Left
        Me.SplitContainer.Panel1.Controls.Add(Me.GCCTree)
        Me.SplitContainer.Panel1.MinSize = 120
        Me.SplitContainer.Panel1.ShowCaption = True
        Me.SplitContainer.Panel1.Text = "Panel1"
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.cboOpcije)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnNovi)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnServisi)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnIzmjeni)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnKnjizi)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnPrint)
        Me.SplitContainer.Panel2.Controls.Add(Me.GCC)
        Me.SplitContainer.Panel2.Controls.Add(Me.btnIzlaz)
        Me.SplitContainer.Panel2.Text = "Panel2"
        Me.SplitContainer.Size = New System.Drawing.Size(878, 496)
        Me.SplitContainer.SplitterPosition = 190
        Me.SplitContainer.TabIndex = 0
        Me.SplitContainer.Text = "SplitContainerControl1"
        '
        'GCCTree
        '
        Me.GCCTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCCTree.Location = New System.Drawing.Point(0, 0)
        Me.GCCTree.MainView = Me.GViewTree
        Me.GCCTree.MenuManager = Me.BarManager1
        Me.GCCTree.Name = "GCCTree"
        Me.GCCTree.Size = New System.Drawing.Size(190, 496)
        Me.GCCTree.TabIndex = 0
        Me.GCCTree.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewTree})
        '
        'GViewTree
        '
        Me.GViewTree.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.collSSM_VN, Me.collSSM_NALOG, Me.collSSM_DATNALOG, Me.collLokalniID, Me.collSSM_GODINA})
        Me.GViewTree.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GViewTree.GridControl = Me.GCCTree
        Me.GViewTree.Name = "GViewTree"
        Me.GViewTree.OptionsSelection.MultiSelect = True
        Me.GViewTree.OptionsView.ShowGroupPanel = False
        Me.GViewTree.OptionsView.ShowIndicator = False
        '
        'collSSM_VN
        '
        Me.collSSM_VN.Caption = "vn"
        Me.collSSM_VN.FieldName = "SSM_VN"
        Me.collSSM_VN.Name = "collSSM_VN"
        Me.collSSM_VN.OptionsColumn.AllowEdit = False
        Me.collSSM_VN.OptionsColumn.AllowFocus = False
        Me.collSSM_VN.OptionsColumn.FixedWidth = True
        Me.collSSM_VN.Visible = True
        Me.collSSM_VN.VisibleIndex = 0
        Me.collSSM_VN.Width = 40
        '
        'collSSM_NALOG
        '
        Me.collSSM_NALOG.Caption = "nalog"
        Me.collSSM_NALOG.FieldName = "SSM_NALOG"
        Me.collSSM_NALOG.Name = "collSSM_NALOG"
        Me.collSSM_NALOG.OptionsColumn.AllowEdit = False
        Me.collSSM_NALOG.OptionsColumn.AllowFocus = False
        Me.collSSM_NALOG.OptionsColumn.FixedWidth = True
        Me.collSSM_NALOG.Visible = True
        Me.collSSM_NALOG.VisibleIndex = 1
        Me.collSSM_NALOG.Width = 50
        '
        'collSSM_DATNALOG
        '
        Me.collSSM_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.collSSM_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collSSM_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.collSSM_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.collSSM_DATNALOG.Caption = "datum"
        Me.collSSM_DATNALOG.FieldName = "SSM_DATNALOG"
        Me.collSSM_DATNALOG.Name = "collSSM_DATNALOG"
        Me.collSSM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.collSSM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.collSSM_DATNALOG.Visible = True
        Me.collSSM_DATNALOG.VisibleIndex = 2
        Me.collSSM_DATNALOG.Width = 96
        '
        'collLokalniID
        '
        Me.collLokalniID.Caption = "lokalniID"
        Me.collLokalniID.FieldName = "LokalniID"
        Me.collLokalniID.Name = "collLokalniID"
        Me.collLokalniID.OptionsColumn.AllowEdit = False
        Me.collLokalniID.OptionsColumn.AllowFocus = False
        Me.collLokalniID.OptionsColumn.ShowInCustomizationForm = False
        '
        'collSSM_GODINA
        '
        Me.collSSM_GODINA.FieldName = "SSM_GODINA"
        Me.collSSM_GODINA.Name = "collSSM_GODINA"
        Me.collSSM_GODINA.OptionsColumn.AllowEdit = False
        Me.collSSM_GODINA.OptionsColumn.AllowFocus = False
        Me.collSSM_GODINA.OptionsColumn.ShowInCustomizationForm = False
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAmortizacija, Me.btnRashod, Me.btnNastavakKnjizenja, Me.btnAmortizacijaDnevna})
        Me.BarManager1.MaxItemId = 15
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(884, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 562)
        Me.barDockControlBottom.Size = New System.Drawing.Size(884, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 562)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(884, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 562)
        '
        'btnAmortizacija
        '
        Me.btnAmortizacija.Caption = "amortizacija"
        Me.btnAmortizacija.Id = 0
        Me.btnAmortizacija.Name = "btnAmortizacija"
        '
        'btnRashod
        '
        Me.btnRashod.Caption = "rashod"
        Me.btnRashod.Id = 1
        Me.btnRashod.Name = "btnRashod"
        '
        'btnNastavakKnjizenja
        '
        Me.btnNastavakKnjizenja.Caption = "nastavak knjiženja na otvorenom nalogu"
        Me.btnNastavakKnjizenja.Glyph = CType(resources.GetObject("btnNastavakKnjizenja.Glyph"), System.Drawing.Image)
        Me.btnNastavakKnjizenja.Id = 13
        Me.btnNastavakKnjizenja.Name = "btnNastavakKnjizenja"
        '
        'btnAmortizacijaDnevna
        '
        Me.btnAmortizacijaDnevna.Caption = "amortizacija dnevna"
        Me.btnAmortizacijaDnevna.Id = 14
        Me.btnAmortizacijaDnevna.Name = "btnAmortizacijaDnevna"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.DropDownControl = Me.PopupNovi
        Me.btnNovi.Location = New System.Drawing.Point(584, 309)
        Me.btnNovi.Name = "btnNovi"
        Me.BarManager1.SetPopupContextMenu(Me.btnNovi, Me.PopupNovi)
        Me.btnNovi.Size = New System.Drawing.Size(90, 32)
        Me.btnNovi.TabIndex = 1
        Me.btnNovi.Text = "novi"
        '
        'PopupNovi
        '
        Me.PopupNovi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnNastavakKnjizenja)})
        Me.PopupNovi.Manager = Me.BarManager1
        Me.PopupNovi.Name = "PopupNovi"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(584, 260)
        Me.btnServisi.Name = "btnServisi"
        Me.BarManager1.SetPopupContextMenu(Me.btnServisi, Me.PopupServisi)
        Me.btnServisi.Size = New System.Drawing.Size(90, 32)
        Me.btnServisi.TabIndex = 0
        Me.btnServisi.Text = "servisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnAmortizacija), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRashod), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAmortizacijaDnevna)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(646, 0)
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
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(584, 347)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(90, 32)
        Me.btnIzmjeni.TabIndex = 2
        Me.btnIzmjeni.Text = "izmjeni"
        '
        'btnKnjizi
        '
        Me.btnKnjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKnjizi.Location = New System.Drawing.Point(584, 385)
        Me.btnKnjizi.Name = "btnKnjizi"
        Me.btnKnjizi.Size = New System.Drawing.Size(90, 32)
        Me.btnKnjizi.TabIndex = 4
        Me.btnKnjizi.Text = "knjizi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(584, 423)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 32)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "print"
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.ContextMenuStrip = Me.cm
        Me.GCC.Location = New System.Drawing.Point(0, 0)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCC.Size = New System.Drawing.Size(573, 496)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView, Me.GridView2})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripSeparator1, Me.cm_new, Me.cm_new_temp, Me.ToolStripSeparator2, Me.cm_brisi})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(152, 104)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(151, 22)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(148, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(151, 22)
        Me.cm_new.Text = "cm_new"
        '
        'cm_new_temp
        '
        Me.cm_new_temp.Image = CType(resources.GetObject("cm_new_temp.Image"), System.Drawing.Image)
        Me.cm_new_temp.Name = "cm_new_temp"
        Me.cm_new_temp.Size = New System.Drawing.Size(151, 22)
        Me.cm_new_temp.Text = "cm_new_temp"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(148, 6)
        '
        'cm_brisi
        '
        Me.cm_brisi.Image = CType(resources.GetObject("cm_brisi.Image"), System.Drawing.Image)
        Me.cm_brisi.Name = "cm_brisi"
        Me.cm_brisi.Size = New System.Drawing.Size(151, 22)
        Me.cm_brisi.Text = "cm_brisi"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSSM_ID, Me.colSSM_Godina, Me.col_DOCFLAG, Me.colSSM_SIFRA, Me.colK_OPIS, Me.colSSM_PARTNER, Me.colPARTNER, Me.colSSM_VN, Me.colSSM_NALOG, Me.colSSM_DATNALOG, Me.colSSM_DOK, Me.colSSM_DATDOK, Me.colSSM_DUGUJE, Me.colSSM_POTRAZUJE, Me.colSSM_OPIS, Me.colSSM_DPO, Me.colSSM_KNJIZENO, Me.colSSM_PDVIznos, Me.colSSM_PROTUKONTO, Me.colProtukonto, Me.colSSM_DDC, Me.coldatum_vrijeme})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsMenu.EnableColumnMenu = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSSM_ID
        '
        Me.colSSM_ID.Caption = "id"
        Me.colSSM_ID.FieldName = "SSM_ID"
        Me.colSSM_ID.Name = "colSSM_ID"
        Me.colSSM_ID.OptionsColumn.AllowEdit = False
        Me.colSSM_ID.OptionsColumn.AllowFocus = False
        Me.colSSM_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colSSM_ID.OptionsFilter.AllowFilter = False
        '
        'colSSM_Godina
        '
        Me.colSSM_Godina.Caption = "godina"
        Me.colSSM_Godina.FieldName = "SSM_GODINA"
        Me.colSSM_Godina.Name = "colSSM_Godina"
        Me.colSSM_Godina.OptionsColumn.AllowEdit = False
        Me.colSSM_Godina.OptionsColumn.AllowFocus = False
        Me.colSSM_Godina.OptionsColumn.ShowInCustomizationForm = False
        Me.colSSM_Godina.OptionsFilter.AllowFilter = False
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
        Me.col_DOCFLAG.OptionsColumn.AllowSize = False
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
        '
        'colSSM_SIFRA
        '
        Me.colSSM_SIFRA.FieldName = "SSM_SIFRA"
        Me.colSSM_SIFRA.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colSSM_SIFRA.Name = "colSSM_SIFRA"
        Me.colSSM_SIFRA.OptionsColumn.AllowEdit = False
        Me.colSSM_SIFRA.OptionsColumn.AllowFocus = False
        Me.colSSM_SIFRA.OptionsColumn.FixedWidth = True
        Me.colSSM_SIFRA.OptionsFilter.AllowFilter = False
        Me.colSSM_SIFRA.Visible = True
        Me.colSSM_SIFRA.VisibleIndex = 1
        '
        'colK_OPIS
        '
        Me.colK_OPIS.FieldName = "Naziv"
        Me.colK_OPIS.Name = "colK_OPIS"
        Me.colK_OPIS.OptionsColumn.AllowEdit = False
        Me.colK_OPIS.OptionsColumn.AllowFocus = False
        Me.colK_OPIS.OptionsFilter.AllowFilter = False
        '
        'colSSM_PARTNER
        '
        Me.colSSM_PARTNER.FieldName = "SSM_PARTNER"
        Me.colSSM_PARTNER.Name = "colSSM_PARTNER"
        Me.colSSM_PARTNER.OptionsColumn.AllowEdit = False
        Me.colSSM_PARTNER.OptionsColumn.AllowFocus = False
        Me.colSSM_PARTNER.OptionsFilter.AllowFilter = False
        Me.colSSM_PARTNER.Visible = True
        Me.colSSM_PARTNER.VisibleIndex = 2
        '
        'colPARTNER
        '
        Me.colPARTNER.FieldName = "Partner"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsFilter.AllowFilter = False
        '
        'colSSM_VN
        '
        Me.colSSM_VN.Caption = "vn"
        Me.colSSM_VN.FieldName = "SSM_VN"
        Me.colSSM_VN.Name = "colSSM_VN"
        Me.colSSM_VN.OptionsColumn.AllowEdit = False
        Me.colSSM_VN.OptionsColumn.AllowFocus = False
        Me.colSSM_VN.OptionsColumn.ShowInCustomizationForm = False
        Me.colSSM_VN.OptionsFilter.AllowFilter = False
        '
        'colSSM_NALOG
        '
        Me.colSSM_NALOG.Caption = "nalog"
        Me.colSSM_NALOG.FieldName = "SSM_NALOG"
        Me.colSSM_NALOG.Name = "colSSM_NALOG"
        Me.colSSM_NALOG.OptionsColumn.AllowEdit = False
        Me.colSSM_NALOG.OptionsColumn.AllowFocus = False
        Me.colSSM_NALOG.OptionsColumn.ShowInCustomizationForm = False
        Me.colSSM_NALOG.OptionsFilter.AllowFilter = False
        '
        'colSSM_DATNALOG
        '
        Me.colSSM_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colSSM_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSSM_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colSSM_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSSM_DATNALOG.Caption = "datnalog"
        Me.colSSM_DATNALOG.FieldName = "SSM_DATNALOG"
        Me.colSSM_DATNALOG.Name = "colSSM_DATNALOG"
        Me.colSSM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colSSM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colSSM_DATNALOG.OptionsColumn.ShowInCustomizationForm = False
        Me.colSSM_DATNALOG.OptionsFilter.AllowFilter = False
        '
        'colSSM_DOK
        '
        Me.colSSM_DOK.Caption = "dok"
        Me.colSSM_DOK.FieldName = "SSM_DOK"
        Me.colSSM_DOK.Name = "colSSM_DOK"
        Me.colSSM_DOK.OptionsColumn.AllowEdit = False
        Me.colSSM_DOK.OptionsColumn.AllowFocus = False
        Me.colSSM_DOK.OptionsFilter.AllowFilter = False
        Me.colSSM_DOK.Visible = True
        Me.colSSM_DOK.VisibleIndex = 3
        '
        'colSSM_DATDOK
        '
        Me.colSSM_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colSSM_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSSM_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colSSM_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSSM_DATDOK.Caption = "datdok"
        Me.colSSM_DATDOK.FieldName = "SSM_DATDOK"
        Me.colSSM_DATDOK.Name = "colSSM_DATDOK"
        Me.colSSM_DATDOK.OptionsColumn.AllowEdit = False
        Me.colSSM_DATDOK.OptionsColumn.AllowFocus = False
        Me.colSSM_DATDOK.OptionsFilter.AllowFilter = False
        Me.colSSM_DATDOK.Visible = True
        Me.colSSM_DATDOK.VisibleIndex = 4
        '
        'colSSM_DUGUJE
        '
        Me.colSSM_DUGUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSSM_DUGUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSSM_DUGUJE.Caption = "duguje"
        Me.colSSM_DUGUJE.DisplayFormat.FormatString = "n2"
        Me.colSSM_DUGUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSSM_DUGUJE.FieldName = "SSM_DUGUJE"
        Me.colSSM_DUGUJE.Name = "colSSM_DUGUJE"
        Me.colSSM_DUGUJE.OptionsColumn.AllowEdit = False
        Me.colSSM_DUGUJE.OptionsColumn.AllowFocus = False
        Me.colSSM_DUGUJE.OptionsFilter.AllowFilter = False
        Me.colSSM_DUGUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SSM_DUGUJE", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colSSM_DUGUJE.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colSSM_DUGUJE.Visible = True
        Me.colSSM_DUGUJE.VisibleIndex = 5
        '
        'colSSM_POTRAZUJE
        '
        Me.colSSM_POTRAZUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSSM_POTRAZUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSSM_POTRAZUJE.Caption = "potrazuje"
        Me.colSSM_POTRAZUJE.DisplayFormat.FormatString = "n2"
        Me.colSSM_POTRAZUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSSM_POTRAZUJE.FieldName = "SSM_POTRAZUJE"
        Me.colSSM_POTRAZUJE.Name = "colSSM_POTRAZUJE"
        Me.colSSM_POTRAZUJE.OptionsColumn.AllowEdit = False
        Me.colSSM_POTRAZUJE.OptionsColumn.AllowFocus = False
        Me.colSSM_POTRAZUJE.OptionsFilter.AllowFilter = False
        Me.colSSM_POTRAZUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SSM_POTRAZUJE", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colSSM_POTRAZUJE.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colSSM_POTRAZUJE.Visible = True
        Me.colSSM_POTRAZUJE.VisibleIndex = 6
        '
        'colSSM_OPIS
        '
        Me.colSSM_OPIS.Caption = "opis"
        Me.colSSM_OPIS.FieldName = "SSM_OPIS"
        Me.colSSM_OPIS.Name = "colSSM_OPIS"
        Me.colSSM_OPIS.OptionsColumn.AllowEdit = False
        Me.colSSM_OPIS.OptionsColumn.AllowFocus = False
        Me.colSSM_OPIS.OptionsFilter.AllowFilter = False
        Me.colSSM_OPIS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SSM_SALDO", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colSSM_OPIS.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.colSSM_OPIS.Visible = True
        Me.colSSM_OPIS.VisibleIndex = 7
        '
        'colSSM_KNJIZENO
        '
        Me.colSSM_KNJIZENO.Caption = "knjizeno"
        Me.colSSM_KNJIZENO.FieldName = "SSM_KNJIZENO"
        Me.colSSM_KNJIZENO.Name = "colSSM_KNJIZENO"
        Me.colSSM_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colSSM_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colSSM_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        Me.colSSM_KNJIZENO.OptionsFilter.AllowFilter = False
        '
        'colSSM_PDVIznos
        '
        Me.colSSM_PDVIznos.AppearanceHeader.Options.UseTextOptions = True
        Me.colSSM_PDVIznos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSSM_PDVIznos.Caption = "pdv"
        Me.colSSM_PDVIznos.FieldName = "SSM_PDVIZNOS"
        Me.colSSM_PDVIznos.Name = "colSSM_PDVIznos"
        Me.colSSM_PDVIznos.OptionsColumn.AllowEdit = False
        Me.colSSM_PDVIznos.OptionsColumn.AllowFocus = False
        Me.colSSM_PDVIznos.OptionsFilter.AllowFilter = False
        '
        'colSSM_PROTUKONTO
        '
        Me.colSSM_PROTUKONTO.Caption = "protukonto"
        Me.colSSM_PROTUKONTO.FieldName = "SSM_PROTUKONTO"
        Me.colSSM_PROTUKONTO.Name = "colSSM_PROTUKONTO"
        Me.colSSM_PROTUKONTO.OptionsColumn.AllowEdit = False
        Me.colSSM_PROTUKONTO.OptionsColumn.AllowFocus = False
        Me.colSSM_PROTUKONTO.OptionsFilter.AllowFilter = False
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
        'colSSM_DDC
        '
        Me.colSSM_DDC.Caption = "ddc"
        Me.colSSM_DDC.FieldName = "SSM_DDC"
        Me.colSSM_DDC.Name = "colSSM_DDC"
        Me.colSSM_DDC.OptionsColumn.AllowEdit = False
        Me.colSSM_DDC.OptionsColumn.AllowFocus = False
        Me.colSSM_DDC.OptionsColumn.ShowInCustomizationForm = False
        Me.colSSM_DDC.OptionsFilter.AllowFilter = False
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.Caption = "datum_vrijeme"
        Me.coldatum_vrijeme.FieldName = "SSM_DATUM_VRIJEME"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        Me.coldatum_vrijeme.OptionsFilter.AllowFilter = False
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GCC
        Me.GridView2.Name = "GridView2"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(584, 461)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "izlaz"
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
        Me.cboGodina.Location = New System.Drawing.Point(5, 29)
        Me.cboGodina.MenuManager = Me.BarManager1
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(878, 54)
        Me.PanelControl1.TabIndex = 1
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(815, 0)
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
        Me.TableLayout.Size = New System.Drawing.Size(884, 562)
        Me.TableLayout.TabIndex = 6
        '
        'SSDnevniForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(884, 562)
        Me.Controls.Add(Me.TableLayout)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(860, 542)
        Me.Name = "SSDnevniForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSDnevniForm"
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupNovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayout.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents colSSM_DPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainer As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GCCTree As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewTree As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents collSSM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collSSM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collLokalniID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnAmortizacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRashod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNastavakKnjizenja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupNovi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupServisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSSM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_Godina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DOCFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colSSM_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_DUGUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_POTRAZUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_PDVIznos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSM_PROTUKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProtukonto As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colSSM_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents collSSM_GODINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList

    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_view As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_new As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_new_temp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_brisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents collSSM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAmortizacijaDnevna As DevExpress.XtraBars.BarButtonItem
End Class
