<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComplexniForm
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComplexniForm))
		Me.GCArtikal = New DevExpress.XtraGrid.GridControl()
		Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.col_ART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_ART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_Ima = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
		Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
		Me.GCArtikal2 = New DevExpress.XtraGrid.GridControl()
		Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.col_COM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_COM_ARTIKAL2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_ART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_COM_CIJENA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_COM_FREQ = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_COM_UCIJENI = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_COM_KOL = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.col_COM_VAUCHER = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
		Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
		Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
		Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
		Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
		Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
		Me.xTC = New DevExpress.XtraTab.XtraTabControl()
		Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
		Me.ceVaucher = New DevExpress.XtraEditors.CheckEdit()
		Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
		Me.seKol = New DevExpress.XtraEditors.SpinEdit()
		Me.lblKol = New DevExpress.XtraEditors.LabelControl()
		Me.ceUCijeni = New DevExpress.XtraEditors.CheckEdit()
		Me.cboFreq = New DevExpress.XtraEditors.LookUpEdit()
		Me.lblFreq = New DevExpress.XtraEditors.LabelControl()
		Me.lblCijena = New DevExpress.XtraEditors.LabelControl()
		Me.ceCijena = New DevExpress.XtraEditors.CalcEdit()
		Me.lblArtikal2 = New DevExpress.XtraEditors.LabelControl()
		Me.cboArtikal2 = New DevExpress.XtraEditors.LookUpEdit()
		Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
		Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
		CType(Me.GCArtikal, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GCArtikal2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.xTC.SuspendLayout()
		Me.xTP1.SuspendLayout()
		CType(Me.ceVaucher.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceUCijeni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboFreq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cboArtikal2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GCArtikal
		'
		Me.GCArtikal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.GCArtikal.Location = New System.Drawing.Point(12, 100)
		Me.GCArtikal.MainView = Me.GridView1
		Me.GCArtikal.Name = "GCArtikal"
		Me.GCArtikal.Size = New System.Drawing.Size(278, 454)
		Me.GCArtikal.TabIndex = 50
		Me.GCArtikal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
		'
		'GridView1
		'
		Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ART_SIFRA, Me.col_ART_NAZIV, Me.col_Ima, Me.col_MPC})
		Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GridView1.GridControl = Me.GCArtikal
		Me.GridView1.Name = "GridView1"
		Me.GridView1.OptionsBehavior.ReadOnly = True
		Me.GridView1.OptionsCustomization.AllowGroup = False
		Me.GridView1.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
		Me.GridView1.OptionsLayout.StoreAllOptions = True
		Me.GridView1.OptionsLayout.StoreAppearance = True
		Me.GridView1.OptionsView.ShowAutoFilterRow = True
		Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GridView1.OptionsView.ShowGroupPanel = False
		Me.GridView1.OptionsView.ShowIndicator = False
		'
		'col_ART_SIFRA
		'
		Me.col_ART_SIFRA.Caption = "sifra"
		Me.col_ART_SIFRA.FieldName = "ART_SIFRA"
		Me.col_ART_SIFRA.Name = "col_ART_SIFRA"
		Me.col_ART_SIFRA.OptionsColumn.AllowEdit = False
		Me.col_ART_SIFRA.OptionsColumn.AllowFocus = False
		Me.col_ART_SIFRA.OptionsColumn.FixedWidth = True
		Me.col_ART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_ART_SIFRA.Visible = True
		Me.col_ART_SIFRA.VisibleIndex = 0
		Me.col_ART_SIFRA.Width = 60
		'
		'col_ART_NAZIV
		'
		Me.col_ART_NAZIV.Caption = "naziv"
		Me.col_ART_NAZIV.FieldName = "ART_NAZIV"
		Me.col_ART_NAZIV.Name = "col_ART_NAZIV"
		Me.col_ART_NAZIV.OptionsColumn.AllowEdit = False
		Me.col_ART_NAZIV.OptionsColumn.AllowFocus = False
		Me.col_ART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_ART_NAZIV.Visible = True
		Me.col_ART_NAZIV.VisibleIndex = 1
		Me.col_ART_NAZIV.Width = 185
		'
		'col_Ima
		'
		Me.col_Ima.Caption = "ima"
		Me.col_Ima.FieldName = "Ima"
		Me.col_Ima.Name = "col_Ima"
		Me.col_Ima.OptionsColumn.AllowEdit = False
		Me.col_Ima.OptionsColumn.AllowFocus = False
		Me.col_Ima.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_Ima.Visible = True
		Me.col_Ima.VisibleIndex = 2
		Me.col_Ima.Width = 29
		'
		'col_MPC
		'
		Me.col_MPC.AppearanceHeader.Options.UseTextOptions = True
		Me.col_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_MPC.Caption = "mpc"
		Me.col_MPC.DisplayFormat.FormatString = "n2"
		Me.col_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.col_MPC.FieldName = "SKC_CIJENASA"
		Me.col_MPC.Name = "col_MPC"
		Me.col_MPC.OptionsColumn.AllowEdit = False
		Me.col_MPC.OptionsColumn.AllowFocus = False
		Me.col_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_MPC.Visible = True
		Me.col_MPC.VisibleIndex = 3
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
		Me.lblTIP.Location = New System.Drawing.Point(0, 0)
		Me.lblTIP.Name = "lblTIP"
		Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
		Me.lblTIP.Size = New System.Drawing.Size(796, 80)
		Me.lblTIP.TabIndex = 51
		Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati konti" &
    "ni plan kliknite na Print."
		'
		'PictureEdit1
		'
		Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
		Me.PictureEdit1.Location = New System.Drawing.Point(716, 12)
		Me.PictureEdit1.Name = "PictureEdit1"
		Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
		Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
		Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
		Me.PictureEdit1.TabIndex = 52
		'
		'GCArtikal2
		'
		Me.GCArtikal2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GCArtikal2.Location = New System.Drawing.Point(296, 100)
		Me.GCArtikal2.MainView = Me.GView
		Me.GCArtikal2.Name = "GCArtikal2"
		Me.GCArtikal2.Size = New System.Drawing.Size(382, 454)
		Me.GCArtikal2.TabIndex = 53
		Me.GCArtikal2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
		'
		'GView
		'
		Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_COM_ID, Me.col_COM_ARTIKAL2, Me.col_ART_NAZIV2, Me.col_COM_CIJENA, Me.col_COM_FREQ, Me.col_COM_UCIJENI, Me.col_COM_KOL, Me.col_COM_VAUCHER})
		Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GView.GridControl = Me.GCArtikal2
		Me.GView.Name = "GView"
		Me.GView.OptionsBehavior.ReadOnly = True
		Me.GView.OptionsCustomization.AllowGroup = False
		Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
		Me.GView.OptionsFilter.AllowFilterEditor = False
		Me.GView.OptionsLayout.StoreAllOptions = True
		Me.GView.OptionsLayout.StoreAppearance = True
		Me.GView.OptionsView.ShowAutoFilterRow = True
		Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GView.OptionsView.ShowFooter = True
		Me.GView.OptionsView.ShowGroupPanel = False
		Me.GView.OptionsView.ShowIndicator = False
		'
		'col_COM_ID
		'
		Me.col_COM_ID.Caption = "id"
		Me.col_COM_ID.FieldName = "COM_ID"
		Me.col_COM_ID.Name = "col_COM_ID"
		Me.col_COM_ID.OptionsColumn.AllowEdit = False
		Me.col_COM_ID.OptionsColumn.AllowFocus = False
		Me.col_COM_ID.OptionsColumn.FixedWidth = True
		Me.col_COM_ID.Width = 81
		'
		'col_COM_ARTIKAL2
		'
		Me.col_COM_ARTIKAL2.Caption = "broj"
		Me.col_COM_ARTIKAL2.FieldName = "COM_ARTIKAL2"
		Me.col_COM_ARTIKAL2.Name = "col_COM_ARTIKAL2"
		Me.col_COM_ARTIKAL2.OptionsColumn.AllowEdit = False
		Me.col_COM_ARTIKAL2.OptionsColumn.AllowFocus = False
		Me.col_COM_ARTIKAL2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_COM_ARTIKAL2.Visible = True
		Me.col_COM_ARTIKAL2.VisibleIndex = 0
		Me.col_COM_ARTIKAL2.Width = 60
		'
		'col_ART_NAZIV2
		'
		Me.col_ART_NAZIV2.Caption = "naziv"
		Me.col_ART_NAZIV2.FieldName = "ART_NAZIV"
		Me.col_ART_NAZIV2.Name = "col_ART_NAZIV2"
		Me.col_ART_NAZIV2.OptionsColumn.AllowEdit = False
		Me.col_ART_NAZIV2.OptionsColumn.AllowFocus = False
		Me.col_ART_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_ART_NAZIV2.Visible = True
		Me.col_ART_NAZIV2.VisibleIndex = 1
		Me.col_ART_NAZIV2.Width = 58
		'
		'col_COM_CIJENA
		'
		Me.col_COM_CIJENA.AppearanceHeader.Options.UseTextOptions = True
		Me.col_COM_CIJENA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_COM_CIJENA.Caption = "cijena"
		Me.col_COM_CIJENA.DisplayFormat.FormatString = "N2"
		Me.col_COM_CIJENA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
		Me.col_COM_CIJENA.FieldName = "COM_CIJENA"
		Me.col_COM_CIJENA.Name = "col_COM_CIJENA"
		Me.col_COM_CIJENA.OptionsColumn.AllowEdit = False
		Me.col_COM_CIJENA.OptionsColumn.AllowFocus = False
		Me.col_COM_CIJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_COM_CIJENA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "COM_CIJENA", "{0:n2}", CType(0, Decimal))})
		Me.col_COM_CIJENA.Visible = True
		Me.col_COM_CIJENA.VisibleIndex = 2
		Me.col_COM_CIJENA.Width = 58
		'
		'col_COM_FREQ
		'
		Me.col_COM_FREQ.Caption = "freq"
		Me.col_COM_FREQ.FieldName = "COM_FREQ"
		Me.col_COM_FREQ.Name = "col_COM_FREQ"
		Me.col_COM_FREQ.OptionsColumn.AllowEdit = False
		Me.col_COM_FREQ.OptionsColumn.AllowFocus = False
		Me.col_COM_FREQ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_COM_FREQ.Visible = True
		Me.col_COM_FREQ.VisibleIndex = 3
		Me.col_COM_FREQ.Width = 70
		'
		'col_COM_UCIJENI
		'
		Me.col_COM_UCIJENI.AppearanceHeader.Options.UseTextOptions = True
		Me.col_COM_UCIJENI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.col_COM_UCIJENI.Caption = "u cjeni"
		Me.col_COM_UCIJENI.FieldName = "COM_UCIJENI"
		Me.col_COM_UCIJENI.Name = "col_COM_UCIJENI"
		Me.col_COM_UCIJENI.OptionsColumn.AllowEdit = False
		Me.col_COM_UCIJENI.OptionsColumn.AllowFocus = False
		Me.col_COM_UCIJENI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_COM_UCIJENI.Visible = True
		Me.col_COM_UCIJENI.VisibleIndex = 4
		Me.col_COM_UCIJENI.Width = 70
		'
		'col_COM_KOL
		'
		Me.col_COM_KOL.AppearanceHeader.Options.UseTextOptions = True
		Me.col_COM_KOL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.col_COM_KOL.Caption = "kol"
		Me.col_COM_KOL.DisplayFormat.FormatString = "N2"
		Me.col_COM_KOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
		Me.col_COM_KOL.FieldName = "COM_KOL"
		Me.col_COM_KOL.Name = "col_COM_KOL"
		Me.col_COM_KOL.OptionsColumn.AllowEdit = False
		Me.col_COM_KOL.OptionsColumn.AllowFocus = False
		Me.col_COM_KOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_COM_KOL.Visible = True
		Me.col_COM_KOL.VisibleIndex = 5
		Me.col_COM_KOL.Width = 62
		'
		'col_COM_VAUCHER
		'
		Me.col_COM_VAUCHER.AppearanceHeader.Options.UseTextOptions = True
		Me.col_COM_VAUCHER.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.col_COM_VAUCHER.Caption = "vaucher"
		Me.col_COM_VAUCHER.FieldName = "COM_VAUCHER"
		Me.col_COM_VAUCHER.Name = "col_COM_VAUCHER"
		Me.col_COM_VAUCHER.OptionsColumn.AllowEdit = False
		Me.col_COM_VAUCHER.OptionsColumn.AllowFocus = False
		Me.col_COM_VAUCHER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.col_COM_VAUCHER.Visible = True
		Me.col_COM_VAUCHER.VisibleIndex = 6
		'
		'btnIzlaz
		'
		Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnIzlaz.Appearance.Options.UseTextOptions = True
		Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnIzlaz.Location = New System.Drawing.Point(684, 522)
		Me.btnIzlaz.Name = "btnIzlaz"
		Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
		Me.btnIzlaz.TabIndex = 58
		Me.btnIzlaz.Text = "Izlaz"
		'
		'btnPrintaj
		'
		Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnPrintaj.Location = New System.Drawing.Point(684, 482)
		Me.btnPrintaj.Name = "btnPrintaj"
		Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
		Me.btnPrintaj.TabIndex = 57
		Me.btnPrintaj.Text = "Printaj"
		'
		'btnBrisi
		'
		Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnBrisi.Location = New System.Drawing.Point(684, 444)
		Me.btnBrisi.Name = "btnBrisi"
		Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
		Me.btnBrisi.TabIndex = 56
		Me.btnBrisi.Text = "Briši"
		'
		'btnIzmjeni
		'
		Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnIzmjeni.Location = New System.Drawing.Point(684, 406)
		Me.btnIzmjeni.Name = "btnIzmjeni"
		Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
		Me.btnIzmjeni.TabIndex = 55
		Me.btnIzmjeni.Text = "Izmjeni"
		'
		'btnNovi
		'
		Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnNovi.Location = New System.Drawing.Point(684, 368)
		Me.btnNovi.Name = "btnNovi"
		Me.btnNovi.Size = New System.Drawing.Size(96, 32)
		Me.btnNovi.TabIndex = 54
		Me.btnNovi.Text = "Novi"
		'
		'cboOpcije
		'
		Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cboOpcije.EnterMoveNextControl = True
		Me.cboOpcije.Location = New System.Drawing.Point(758, 97)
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
		Me.cboOpcije.Size = New System.Drawing.Size(22, 18)
		Me.cboOpcije.TabIndex = 60
		'
		'xTC
		'
		Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.xTC.Location = New System.Drawing.Point(344, 62)
		Me.xTC.Name = "xTC"
		Me.xTC.SelectedTabPage = Me.xTP1
		Me.xTC.Size = New System.Drawing.Size(382, 454)
		Me.xTC.TabIndex = 61
		Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
		Me.xTC.Visible = False
		'
		'xTP1
		'
		Me.xTP1.Controls.Add(Me.ceVaucher)
		Me.xTP1.Controls.Add(Me.ceAktivno)
		Me.xTP1.Controls.Add(Me.seKol)
		Me.xTP1.Controls.Add(Me.lblKol)
		Me.xTP1.Controls.Add(Me.ceUCijeni)
		Me.xTP1.Controls.Add(Me.cboFreq)
		Me.xTP1.Controls.Add(Me.lblFreq)
		Me.xTP1.Controls.Add(Me.lblCijena)
		Me.xTP1.Controls.Add(Me.ceCijena)
		Me.xTP1.Controls.Add(Me.lblArtikal2)
		Me.xTP1.Controls.Add(Me.cboArtikal2)
		Me.xTP1.Name = "xTP1"
		Me.xTP1.Size = New System.Drawing.Size(380, 429)
		Me.xTP1.Text = "XtraTabPage1"
		'
		'ceVaucher
		'
		Me.ceVaucher.Location = New System.Drawing.Point(10, 341)
		Me.ceVaucher.Name = "ceVaucher"
		Me.ceVaucher.Properties.Caption = "ceVaucher"
		Me.ceVaucher.Size = New System.Drawing.Size(347, 20)
		Me.ceVaucher.TabIndex = 8
		'
		'ceAktivno
		'
		Me.ceAktivno.Location = New System.Drawing.Point(10, 391)
		Me.ceAktivno.Name = "ceAktivno"
		Me.ceAktivno.Properties.Caption = "ceAktivno"
		Me.ceAktivno.Size = New System.Drawing.Size(153, 20)
		Me.ceAktivno.TabIndex = 9
		'
		'seKol
		'
		Me.seKol.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.seKol.Location = New System.Drawing.Point(12, 302)
		Me.seKol.Name = "seKol"
		Me.seKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.seKol.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.seKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.seKol.Properties.DisplayFormat.FormatString = "N2"
		Me.seKol.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
		Me.seKol.Properties.EditFormat.FormatString = "N2"
		Me.seKol.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
		Me.seKol.Size = New System.Drawing.Size(126, 20)
		Me.seKol.TabIndex = 7
		'
		'lblKol
		'
		Me.lblKol.Location = New System.Drawing.Point(12, 280)
		Me.lblKol.Name = "lblKol"
		Me.lblKol.Size = New System.Drawing.Size(24, 13)
		Me.lblKol.TabIndex = 22
		Me.lblKol.Text = "lblKol"
		'
		'ceUCijeni
		'
		Me.ceUCijeni.Location = New System.Drawing.Point(10, 235)
		Me.ceUCijeni.Name = "ceUCijeni"
		Me.ceUCijeni.Properties.Caption = "ceUCijeni"
		Me.ceUCijeni.Size = New System.Drawing.Size(347, 20)
		Me.ceUCijeni.TabIndex = 6
		'
		'cboFreq
		'
		Me.cboFreq.EnterMoveNextControl = True
		Me.cboFreq.Location = New System.Drawing.Point(12, 193)
		Me.cboFreq.Name = "cboFreq"
		Me.cboFreq.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.cboFreq.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.cboFreq.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cboFreq.Properties.DropDownRows = 2
		Me.cboFreq.Properties.ImmediatePopup = True
		Me.cboFreq.Properties.NullText = ""
		Me.cboFreq.Properties.ShowFooter = False
		Me.cboFreq.Properties.ShowHeader = False
		Me.cboFreq.Size = New System.Drawing.Size(345, 20)
		Me.cboFreq.TabIndex = 5
		'
		'lblFreq
		'
		Me.lblFreq.Location = New System.Drawing.Point(12, 174)
		Me.lblFreq.Name = "lblFreq"
		Me.lblFreq.Size = New System.Drawing.Size(32, 13)
		Me.lblFreq.TabIndex = 19
		Me.lblFreq.Text = "lblFreq"
		'
		'lblCijena
		'
		Me.lblCijena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
		Me.lblCijena.Appearance.ForeColor = System.Drawing.Color.Blue
		Me.lblCijena.Appearance.Options.UseFont = True
		Me.lblCijena.Appearance.Options.UseForeColor = True
		Me.lblCijena.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblCijena.Location = New System.Drawing.Point(12, 109)
		Me.lblCijena.Name = "lblCijena"
		Me.lblCijena.Size = New System.Drawing.Size(40, 13)
		Me.lblCijena.TabIndex = 18
		Me.lblCijena.Text = "lblCijena"
		'
		'ceCijena
		'
		Me.ceCijena.EnterMoveNextControl = True
		Me.ceCijena.Location = New System.Drawing.Point(12, 128)
		Me.ceCijena.Name = "ceCijena"
		Me.ceCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.ceCijena.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.ceCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.ceCijena.Properties.DisplayFormat.FormatString = "N2"
		Me.ceCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
		Me.ceCijena.Properties.EditFormat.FormatString = "N2"
		Me.ceCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
		Me.ceCijena.Size = New System.Drawing.Size(126, 20)
		Me.ceCijena.TabIndex = 4
		'
		'lblArtikal2
		'
		Me.lblArtikal2.Location = New System.Drawing.Point(12, 42)
		Me.lblArtikal2.Name = "lblArtikal2"
		Me.lblArtikal2.Size = New System.Drawing.Size(46, 13)
		Me.lblArtikal2.TabIndex = 14
		Me.lblArtikal2.Text = "lblArtikal2"
		'
		'cboArtikal2
		'
		Me.cboArtikal2.EnterMoveNextControl = True
		Me.cboArtikal2.Location = New System.Drawing.Point(12, 61)
		Me.cboArtikal2.Name = "cboArtikal2"
		Me.cboArtikal2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
		Me.cboArtikal2.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.cboArtikal2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cboArtikal2.Properties.DropDownRows = 30
		Me.cboArtikal2.Properties.ImmediatePopup = True
		Me.cboArtikal2.Properties.NullText = ""
		Me.cboArtikal2.Properties.PopupWidth = 440
		Me.cboArtikal2.Properties.ShowFooter = False
		Me.cboArtikal2.Properties.ShowHeader = False
		Me.cboArtikal2.Size = New System.Drawing.Size(345, 20)
		Me.cboArtikal2.TabIndex = 3
		'
		'PrintGControl
		'
		Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Šifrarnik sobe"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sobe"
		Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Sobe"
		Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Sobe"
		Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
		'
		'PrintableComponentLink1
		'
		Me.PrintableComponentLink1.Component = Me.GCArtikal2
		Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
		'
		'ComplexniForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.btnIzlaz
		Me.ClientSize = New System.Drawing.Size(792, 566)
		Me.Controls.Add(Me.xTC)
		Me.Controls.Add(Me.cboOpcije)
		Me.Controls.Add(Me.btnIzlaz)
		Me.Controls.Add(Me.btnPrintaj)
		Me.Controls.Add(Me.btnBrisi)
		Me.Controls.Add(Me.btnIzmjeni)
		Me.Controls.Add(Me.btnNovi)
		Me.Controls.Add(Me.GCArtikal2)
		Me.Controls.Add(Me.PictureEdit1)
		Me.Controls.Add(Me.lblTIP)
		Me.Controls.Add(Me.GCArtikal)
		Me.IconOptions.ShowIcon = False
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(640, 480)
		Me.Name = "ComplexniForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ComplexniForm"
		CType(Me.GCArtikal, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GCArtikal2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
		Me.xTC.ResumeLayout(False)
		Me.xTP1.ResumeLayout(False)
		Me.xTP1.PerformLayout()
		CType(Me.ceVaucher.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceUCijeni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cboArtikal2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents GCArtikal As DevExpress.XtraGrid.GridControl
	Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents col_ART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents col_ART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
	Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
	Friend WithEvents GCArtikal2 As DevExpress.XtraGrid.GridControl
	Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents col_COM_ID As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents col_COM_ARTIKAL2 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents col_ART_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents col_COM_CIJENA As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents col_COM_FREQ As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents col_COM_UCIJENI As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents col_COM_KOL As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
	Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
	Friend WithEvents lblArtikal2 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents cboArtikal2 As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents lblCijena As DevExpress.XtraEditors.LabelControl
	Friend WithEvents ceCijena As DevExpress.XtraEditors.CalcEdit
	Friend WithEvents lblKol As DevExpress.XtraEditors.LabelControl
	Friend WithEvents ceUCijeni As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents cboFreq As DevExpress.XtraEditors.LookUpEdit
	Friend WithEvents lblFreq As DevExpress.XtraEditors.LabelControl
	Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
	Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
	Friend WithEvents seKol As DevExpress.XtraEditors.SpinEdit
	Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents col_Ima As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents ceVaucher As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents col_COM_VAUCHER As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents col_MPC As DevExpress.XtraGrid.Columns.GridColumn
End Class
