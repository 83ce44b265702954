<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PoslovniProstoriForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PoslovniProstoriForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCObjekti = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCPoslovni = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_PPID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_NAZIVPROSTORA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POVRSINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ObrJed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Etaza = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Struja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Voda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Plin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_VodaTopla = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Grijanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Hladjenje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Partner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPP_OZNAKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.v = New DevExpress.XtraTab.XtraTabPage()
        Me.cePovrsina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblOznaka = New DevExpress.XtraEditors.LabelControl()
        Me.txtOznaka = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojiloHladjenje = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrojiloGrijanje = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojiloHladjenje = New DevExpress.XtraEditors.TextEdit()
        Me.txtBrojiloGrijanje = New DevExpress.XtraEditors.TextEdit()
        Me.cboObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtDokument = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lblDokument = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBrojiloVodaTopla = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojiloVodaTopla = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojiloPlin = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojiloPlin = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojiloVoda = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojiloVoda = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojiloStruja = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojiloStruja = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.btnCopy = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblEtaza = New DevExpress.XtraEditors.LabelControl()
        Me.lblPovrsina = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        Me.sbEtaza = New DevExpress.XtraEditors.SpinEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPoslovni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.v.SuspendLayout()
        CType(Me.cePovrsina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojiloHladjenje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojiloGrijanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojiloVodaTopla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojiloPlin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojiloVoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojiloStruja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbEtaza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(-2, -2)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(796, 80)
        Me.lblTIP.TabIndex = 40
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
    "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(716, 14)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 41
        '
        'GCObjekti
        '
        Me.GCObjekti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCObjekti.Location = New System.Drawing.Point(12, 100)
        Me.GCObjekti.MainView = Me.GridView1
        Me.GCObjekti.Name = "GCObjekti"
        Me.GCObjekti.Size = New System.Drawing.Size(173, 454)
        Me.GCObjekti.TabIndex = 50
        Me.GCObjekti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ID, Me.col_Naziv})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GCObjekti
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'col_ID
        '
        Me.col_ID.Caption = "id"
        Me.col_ID.FieldName = "OB_ID"
        Me.col_ID.Name = "col_ID"
        Me.col_ID.OptionsColumn.AllowEdit = False
        Me.col_ID.OptionsColumn.AllowFocus = False
        Me.col_ID.OptionsColumn.FixedWidth = True
        Me.col_ID.Visible = True
        Me.col_ID.VisibleIndex = 0
        Me.col_ID.Width = 40
        '
        'col_Naziv
        '
        Me.col_Naziv.Caption = "naziv"
        Me.col_Naziv.FieldName = "OB_NAZIV"
        Me.col_Naziv.Name = "col_Naziv"
        Me.col_Naziv.OptionsColumn.AllowEdit = False
        Me.col_Naziv.OptionsColumn.AllowFocus = False
        Me.col_Naziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Naziv.Visible = True
        Me.col_Naziv.VisibleIndex = 1
        Me.col_Naziv.Width = 129
        '
        'GCPoslovni
        '
        Me.GCPoslovni.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPoslovni.Location = New System.Drawing.Point(191, 100)
        Me.GCPoslovni.MainView = Me.GView
        Me.GCPoslovni.Name = "GCPoslovni"
        Me.GCPoslovni.Size = New System.Drawing.Size(469, 454)
        Me.GCPoslovni.TabIndex = 51
        Me.GCPoslovni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_PPID, Me.col_BROJ, Me.col_NAZIVPROSTORA, Me.col_POVRSINA, Me.col_ObrJed, Me.col_Etaza, Me.col_Struja, Me.col_Voda, Me.col_Plin, Me.col_VodaTopla, Me.col_Grijanje, Me.col_Hladjenje, Me.col_Partner, Me.colPP_OZNAKA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCPoslovni
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_PPID
        '
        Me.col_PPID.Caption = "id"
        Me.col_PPID.FieldName = "PP_ID"
        Me.col_PPID.Name = "col_PPID"
        Me.col_PPID.OptionsColumn.AllowEdit = False
        Me.col_PPID.OptionsColumn.AllowFocus = False
        Me.col_PPID.OptionsColumn.FixedWidth = True
        Me.col_PPID.Width = 81
        '
        'col_BROJ
        '
        Me.col_BROJ.Caption = "broj"
        Me.col_BROJ.FieldName = "PP_BROJ"
        Me.col_BROJ.Name = "col_BROJ"
        Me.col_BROJ.OptionsColumn.AllowEdit = False
        Me.col_BROJ.OptionsColumn.AllowFocus = False
        Me.col_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_BROJ.Visible = True
        Me.col_BROJ.VisibleIndex = 0
        Me.col_BROJ.Width = 60
        '
        'col_NAZIVPROSTORA
        '
        Me.col_NAZIVPROSTORA.Caption = "naziv"
        Me.col_NAZIVPROSTORA.FieldName = "PP_NAZIV"
        Me.col_NAZIVPROSTORA.Name = "col_NAZIVPROSTORA"
        Me.col_NAZIVPROSTORA.OptionsColumn.AllowEdit = False
        Me.col_NAZIVPROSTORA.OptionsColumn.AllowFocus = False
        Me.col_NAZIVPROSTORA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_NAZIVPROSTORA.Visible = True
        Me.col_NAZIVPROSTORA.VisibleIndex = 1
        Me.col_NAZIVPROSTORA.Width = 200
        '
        'col_POVRSINA
        '
        Me.col_POVRSINA.AppearanceCell.Options.UseTextOptions = True
        Me.col_POVRSINA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_POVRSINA.AppearanceHeader.Options.UseTextOptions = True
        Me.col_POVRSINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_POVRSINA.Caption = "povrsina"
        Me.col_POVRSINA.DisplayFormat.FormatString = "n2"
        Me.col_POVRSINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_POVRSINA.FieldName = "PP_POVRSINA"
        Me.col_POVRSINA.Name = "col_POVRSINA"
        Me.col_POVRSINA.OptionsColumn.AllowEdit = False
        Me.col_POVRSINA.OptionsColumn.AllowFocus = False
        Me.col_POVRSINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_POVRSINA.Visible = True
        Me.col_POVRSINA.VisibleIndex = 2
        Me.col_POVRSINA.Width = 205
        '
        'col_ObrJed
        '
        Me.col_ObrJed.Caption = "obrjed"
        Me.col_ObrJed.FieldName = "PP_OBRJED"
        Me.col_ObrJed.Name = "col_ObrJed"
        Me.col_ObrJed.OptionsColumn.AllowEdit = False
        Me.col_ObrJed.OptionsColumn.AllowFocus = False
        Me.col_ObrJed.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Etaza
        '
        Me.col_Etaza.Caption = "etaza"
        Me.col_Etaza.FieldName = "PP_ETAZA"
        Me.col_Etaza.Name = "col_Etaza"
        Me.col_Etaza.OptionsColumn.AllowEdit = False
        Me.col_Etaza.OptionsColumn.AllowFocus = False
        Me.col_Etaza.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Struja
        '
        Me.col_Struja.Caption = "struja"
        Me.col_Struja.FieldName = "PP_BROJILOSTRUJA"
        Me.col_Struja.Name = "col_Struja"
        Me.col_Struja.OptionsColumn.AllowEdit = False
        Me.col_Struja.OptionsColumn.AllowFocus = False
        Me.col_Struja.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Voda
        '
        Me.col_Voda.Caption = "voda"
        Me.col_Voda.FieldName = "PP_BROJILOVODA"
        Me.col_Voda.Name = "col_Voda"
        Me.col_Voda.OptionsColumn.AllowEdit = False
        Me.col_Voda.OptionsColumn.AllowFocus = False
        Me.col_Voda.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Plin
        '
        Me.col_Plin.Caption = "plin"
        Me.col_Plin.FieldName = "PP_BROJILOPLIN"
        Me.col_Plin.Name = "col_Plin"
        Me.col_Plin.OptionsColumn.AllowEdit = False
        Me.col_Plin.OptionsColumn.AllowFocus = False
        Me.col_Plin.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_VodaTopla
        '
        Me.col_VodaTopla.Caption = "topla voda"
        Me.col_VodaTopla.FieldName = "PP_BROJILOVODATOPLA"
        Me.col_VodaTopla.Name = "col_VodaTopla"
        Me.col_VodaTopla.OptionsColumn.AllowEdit = False
        Me.col_VodaTopla.OptionsColumn.AllowFocus = False
        Me.col_VodaTopla.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Grijanje
        '
        Me.col_Grijanje.Caption = "grijanje"
        Me.col_Grijanje.FieldName = "PP_BROJILOGRIJANJE"
        Me.col_Grijanje.Name = "col_Grijanje"
        Me.col_Grijanje.OptionsColumn.AllowEdit = False
        Me.col_Grijanje.OptionsColumn.AllowFocus = False
        Me.col_Grijanje.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Hladjenje
        '
        Me.col_Hladjenje.Caption = "hladjenje"
        Me.col_Hladjenje.FieldName = "PP_BROJILOHLADJENJE"
        Me.col_Hladjenje.Name = "col_Hladjenje"
        Me.col_Hladjenje.OptionsColumn.AllowEdit = False
        Me.col_Hladjenje.OptionsColumn.AllowFocus = False
        Me.col_Hladjenje.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'col_Partner
        '
        Me.col_Partner.Caption = "partner"
        Me.col_Partner.FieldName = "Partner"
        Me.col_Partner.Name = "col_Partner"
        Me.col_Partner.OptionsColumn.AllowEdit = False
        Me.col_Partner.OptionsColumn.AllowFocus = False
        Me.col_Partner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colPP_OZNAKA
        '
        Me.colPP_OZNAKA.Caption = "oznaka"
        Me.colPP_OZNAKA.FieldName = "PP_OZNAKA"
        Me.colPP_OZNAKA.Name = "colPP_OZNAKA"
        Me.colPP_OZNAKA.OptionsColumn.AllowEdit = False
        Me.colPP_OZNAKA.OptionsColumn.AllowFocus = False
        Me.colPP_OZNAKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPP_OZNAKA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(675, 521)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 56
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(675, 481)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 55
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(675, 443)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 54
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(675, 405)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 53
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(675, 367)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 52
        Me.btnNovi.Text = "Novi"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(745, 98)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(26, 18)
        Me.cboOpcije.TabIndex = 57
        Me.cboOpcije.TabStop = False
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(241, 59)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.v
        Me.xTC.Size = New System.Drawing.Size(469, 454)
        Me.xTC.TabIndex = 58
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.v})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'v
        '
        Me.v.Controls.Add(Me.cePovrsina)
        Me.v.Controls.Add(Me.lblOznaka)
        Me.v.Controls.Add(Me.txtOznaka)
        Me.v.Controls.Add(Me.lblBrojiloHladjenje)
        Me.v.Controls.Add(Me.lblBrojiloGrijanje)
        Me.v.Controls.Add(Me.txtBrojiloHladjenje)
        Me.v.Controls.Add(Me.txtBrojiloGrijanje)
        Me.v.Controls.Add(Me.cboObrJed)
        Me.v.Controls.Add(Me.lblObrJed)
        Me.v.Controls.Add(Me.txtDokument)
        Me.v.Controls.Add(Me.lblDokument)
        Me.v.Controls.Add(Me.btnBrowse)
        Me.v.Controls.Add(Me.txtBrojiloVodaTopla)
        Me.v.Controls.Add(Me.lblBrojiloVodaTopla)
        Me.v.Controls.Add(Me.txtBrojiloPlin)
        Me.v.Controls.Add(Me.lblBrojiloPlin)
        Me.v.Controls.Add(Me.txtBrojiloVoda)
        Me.v.Controls.Add(Me.lblBrojiloVoda)
        Me.v.Controls.Add(Me.txtBrojiloStruja)
        Me.v.Controls.Add(Me.lblBrojiloStruja)
        Me.v.Controls.Add(Me.txtNaziv)
        Me.v.Controls.Add(Me.btnCopy)
        Me.v.Controls.Add(Me.lblNaziv)
        Me.v.Controls.Add(Me.ceAktivno)
        Me.v.Controls.Add(Me.lblEtaza)
        Me.v.Controls.Add(Me.lblPovrsina)
        Me.v.Controls.Add(Me.txtBroj)
        Me.v.Controls.Add(Me.lblBroj)
        Me.v.Controls.Add(Me.sbEtaza)
        Me.v.Name = "v"
        Me.v.Size = New System.Drawing.Size(467, 429)
        Me.v.Text = "XtraTabPage1"
        '
        'cePovrsina
        '
        Me.cePovrsina.EnterMoveNextControl = True
        Me.cePovrsina.Location = New System.Drawing.Point(142, 114)
        Me.cePovrsina.Name = "cePovrsina"
        Me.cePovrsina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cePovrsina.Properties.Appearance.Options.UseFont = True
        Me.cePovrsina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePovrsina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePovrsina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePovrsina.Properties.DisplayFormat.FormatString = "n2"
        Me.cePovrsina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePovrsina.Properties.EditFormat.FormatString = "n2"
        Me.cePovrsina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePovrsina.Properties.Precision = 2
        Me.cePovrsina.Size = New System.Drawing.Size(126, 20)
        Me.cePovrsina.TabIndex = 4
        '
        'lblOznaka
        '
        Me.lblOznaka.Location = New System.Drawing.Point(37, 323)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 63
        Me.lblOznaka.Text = "lblOznaka"
        '
        'txtOznaka
        '
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(142, 320)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 10
        Me.txtOznaka.Size = New System.Drawing.Size(226, 20)
        Me.txtOznaka.TabIndex = 12
        '
        'lblBrojiloHladjenje
        '
        Me.lblBrojiloHladjenje.Location = New System.Drawing.Point(37, 298)
        Me.lblBrojiloHladjenje.Name = "lblBrojiloHladjenje"
        Me.lblBrojiloHladjenje.Size = New System.Drawing.Size(84, 13)
        Me.lblBrojiloHladjenje.TabIndex = 61
        Me.lblBrojiloHladjenje.Text = "lblBrojiloHladjenje"
        '
        'lblBrojiloGrijanje
        '
        Me.lblBrojiloGrijanje.Location = New System.Drawing.Point(37, 272)
        Me.lblBrojiloGrijanje.Name = "lblBrojiloGrijanje"
        Me.lblBrojiloGrijanje.Size = New System.Drawing.Size(76, 13)
        Me.lblBrojiloGrijanje.TabIndex = 60
        Me.lblBrojiloGrijanje.Text = "lblBrojiloGrijanje"
        '
        'txtBrojiloHladjenje
        '
        Me.txtBrojiloHladjenje.EnterMoveNextControl = True
        Me.txtBrojiloHladjenje.Location = New System.Drawing.Point(142, 295)
        Me.txtBrojiloHladjenje.Name = "txtBrojiloHladjenje"
        Me.txtBrojiloHladjenje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojiloHladjenje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojiloHladjenje.Properties.MaxLength = 50
        Me.txtBrojiloHladjenje.Size = New System.Drawing.Size(226, 20)
        Me.txtBrojiloHladjenje.TabIndex = 11
        '
        'txtBrojiloGrijanje
        '
        Me.txtBrojiloGrijanje.EnterMoveNextControl = True
        Me.txtBrojiloGrijanje.Location = New System.Drawing.Point(142, 269)
        Me.txtBrojiloGrijanje.Name = "txtBrojiloGrijanje"
        Me.txtBrojiloGrijanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojiloGrijanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojiloGrijanje.Properties.MaxLength = 50
        Me.txtBrojiloGrijanje.Size = New System.Drawing.Size(226, 20)
        Me.txtBrojiloGrijanje.TabIndex = 10
        '
        'cboObrJed
        '
        Me.cboObrJed.EnterMoveNextControl = True
        Me.cboObrJed.Location = New System.Drawing.Point(142, 140)
        Me.cboObrJed.Name = "cboObrJed"
        Me.cboObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboObrJed.Properties.ImmediatePopup = True
        Me.cboObrJed.Properties.NullText = ""
        Me.cboObrJed.Properties.ShowFooter = False
        Me.cboObrJed.Properties.ShowHeader = False
        Me.cboObrJed.Size = New System.Drawing.Size(316, 20)
        Me.cboObrJed.TabIndex = 5
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(37, 143)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 57
        Me.lblObrJed.Text = "lblObrJed"
        '
        'txtDokument
        '
        Me.txtDokument.Location = New System.Drawing.Point(142, 384)
        Me.txtDokument.Name = "txtDokument"
        Me.txtDokument.Size = New System.Drawing.Size(226, 20)
        Me.txtDokument.TabIndex = 13
        Me.txtDokument.Visible = False
        '
        'lblDokument
        '
        Me.lblDokument.Location = New System.Drawing.Point(37, 387)
        Me.lblDokument.Name = "lblDokument"
        Me.lblDokument.Size = New System.Drawing.Size(58, 13)
        Me.lblDokument.TabIndex = 54
        Me.lblDokument.Text = "lblDokument"
        Me.lblDokument.Visible = False
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(374, 384)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(43, 20)
        Me.btnBrowse.TabIndex = 53
        Me.btnBrowse.TabStop = False
        Me.btnBrowse.Text = "..."
        Me.btnBrowse.Visible = False
        '
        'txtBrojiloVodaTopla
        '
        Me.txtBrojiloVodaTopla.EnterMoveNextControl = True
        Me.txtBrojiloVodaTopla.Location = New System.Drawing.Point(142, 244)
        Me.txtBrojiloVodaTopla.Name = "txtBrojiloVodaTopla"
        Me.txtBrojiloVodaTopla.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojiloVodaTopla.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojiloVodaTopla.Properties.MaxLength = 50
        Me.txtBrojiloVodaTopla.Size = New System.Drawing.Size(226, 20)
        Me.txtBrojiloVodaTopla.TabIndex = 9
        '
        'lblBrojiloVodaTopla
        '
        Me.lblBrojiloVodaTopla.Location = New System.Drawing.Point(37, 247)
        Me.lblBrojiloVodaTopla.Name = "lblBrojiloVodaTopla"
        Me.lblBrojiloVodaTopla.Size = New System.Drawing.Size(89, 13)
        Me.lblBrojiloVodaTopla.TabIndex = 51
        Me.lblBrojiloVodaTopla.Text = "lblBrojiloVodaTopla"
        '
        'txtBrojiloPlin
        '
        Me.txtBrojiloPlin.EnterMoveNextControl = True
        Me.txtBrojiloPlin.Location = New System.Drawing.Point(142, 218)
        Me.txtBrojiloPlin.Name = "txtBrojiloPlin"
        Me.txtBrojiloPlin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojiloPlin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojiloPlin.Properties.MaxLength = 50
        Me.txtBrojiloPlin.Size = New System.Drawing.Size(226, 20)
        Me.txtBrojiloPlin.TabIndex = 8
        '
        'lblBrojiloPlin
        '
        Me.lblBrojiloPlin.Location = New System.Drawing.Point(37, 221)
        Me.lblBrojiloPlin.Name = "lblBrojiloPlin"
        Me.lblBrojiloPlin.Size = New System.Drawing.Size(55, 13)
        Me.lblBrojiloPlin.TabIndex = 49
        Me.lblBrojiloPlin.Text = "lblBrojiloPlin"
        '
        'txtBrojiloVoda
        '
        Me.txtBrojiloVoda.EnterMoveNextControl = True
        Me.txtBrojiloVoda.Location = New System.Drawing.Point(142, 192)
        Me.txtBrojiloVoda.Name = "txtBrojiloVoda"
        Me.txtBrojiloVoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojiloVoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojiloVoda.Properties.MaxLength = 50
        Me.txtBrojiloVoda.Size = New System.Drawing.Size(226, 20)
        Me.txtBrojiloVoda.TabIndex = 7
        '
        'lblBrojiloVoda
        '
        Me.lblBrojiloVoda.Location = New System.Drawing.Point(37, 195)
        Me.lblBrojiloVoda.Name = "lblBrojiloVoda"
        Me.lblBrojiloVoda.Size = New System.Drawing.Size(63, 13)
        Me.lblBrojiloVoda.TabIndex = 47
        Me.lblBrojiloVoda.Text = "lblBrojiloVoda"
        '
        'txtBrojiloStruja
        '
        Me.txtBrojiloStruja.EnterMoveNextControl = True
        Me.txtBrojiloStruja.Location = New System.Drawing.Point(142, 166)
        Me.txtBrojiloStruja.Name = "txtBrojiloStruja"
        Me.txtBrojiloStruja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojiloStruja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojiloStruja.Properties.MaxLength = 50
        Me.txtBrojiloStruja.Size = New System.Drawing.Size(226, 20)
        Me.txtBrojiloStruja.TabIndex = 6
        '
        'lblBrojiloStruja
        '
        Me.lblBrojiloStruja.Location = New System.Drawing.Point(37, 169)
        Me.lblBrojiloStruja.Name = "lblBrojiloStruja"
        Me.lblBrojiloStruja.Size = New System.Drawing.Size(68, 13)
        Me.lblBrojiloStruja.TabIndex = 45
        Me.lblBrojiloStruja.Text = "lblBrojiloStruja"
        '
        'txtNaziv
        '
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(142, 62)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 50
        Me.txtNaziv.Size = New System.Drawing.Size(316, 20)
        Me.txtNaziv.TabIndex = 2
        '
        'btnCopy
        '
        Me.btnCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopy.Location = New System.Drawing.Point(395, 5)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(63, 25)
        Me.btnCopy.TabIndex = 43
        Me.btnCopy.TabStop = False
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.Visible = False
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(37, 65)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 12
        Me.lblNaziv.Text = "lblNaziv"
        '
        'ceAktivno
        '
        Me.ceAktivno.Location = New System.Drawing.Point(140, 358)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(281, 20)
        Me.ceAktivno.TabIndex = 12
        '
        'lblEtaza
        '
        Me.lblEtaza.Location = New System.Drawing.Point(37, 91)
        Me.lblEtaza.Name = "lblEtaza"
        Me.lblEtaza.Size = New System.Drawing.Size(37, 13)
        Me.lblEtaza.TabIndex = 4
        Me.lblEtaza.Text = "lblEtaza"
        '
        'lblPovrsina
        '
        Me.lblPovrsina.Location = New System.Drawing.Point(37, 117)
        Me.lblPovrsina.Name = "lblPovrsina"
        Me.lblPovrsina.Size = New System.Drawing.Size(51, 13)
        Me.lblPovrsina.TabIndex = 2
        Me.lblPovrsina.Text = "lblPovrsina"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(142, 36)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 8
        Me.txtBroj.Size = New System.Drawing.Size(126, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(37, 39)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'sbEtaza
        '
        Me.sbEtaza.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.sbEtaza.EnterMoveNextControl = True
        Me.sbEtaza.Location = New System.Drawing.Point(142, 88)
        Me.sbEtaza.Name = "sbEtaza"
        Me.sbEtaza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.sbEtaza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.sbEtaza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.sbEtaza.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.sbEtaza.Properties.IsFloatValue = False
        Me.sbEtaza.Properties.Mask.EditMask = "N00"
        Me.sbEtaza.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.sbEtaza.Properties.MaxLength = 8
        Me.sbEtaza.Size = New System.Drawing.Size(126, 20)
        Me.sbEtaza.TabIndex = 3
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Šifrarnik sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Sobe"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCPoslovni
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'PoslovniProstoriForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCPoslovni)
        Me.Controls.Add(Me.GCObjekti)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(794, 598)
        Me.Name = "PoslovniProstoriForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PoslovniProstoriForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPoslovni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.v.ResumeLayout(False)
        Me.v.PerformLayout()
        CType(Me.cePovrsina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOznaka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojiloHladjenje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojiloGrijanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDokument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojiloVodaTopla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojiloPlin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojiloVoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojiloStruja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbEtaza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCObjekti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Naziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCPoslovni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_PPID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_NAZIVPROSTORA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POVRSINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents v As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnCopy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblEtaza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPovrsina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sbEtaza As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBrojiloVodaTopla As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojiloVodaTopla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojiloPlin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojiloPlin As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojiloVoda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojiloVoda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojiloStruja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojiloStruja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDokument As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDokument As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cboObrJed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojiloHladjenje As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBrojiloGrijanje As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojiloHladjenje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojiloGrijanje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents col_ObrJed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Etaza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Struja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Voda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Plin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_VodaTopla As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Grijanje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Hladjenje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Partner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colPP_OZNAKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cePovrsina As DevExpress.XtraEditors.CalcEdit
End Class
