<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateKreditiForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlateKreditiForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKR_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_KREDITORID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKREDITOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_RADNIKID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRADNIK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_POZIVNABROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_POCETNOSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_IZNOSRATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_KAOPOSTOTAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_DODAJESENAPOCETNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKR_BROJRACUNA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtBrojRacuna = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojRacuna = New DevExpress.XtraEditors.LabelControl()
        Me.cbKaoPostotak = New DevExpress.XtraEditors.CheckEdit()
        Me.cbAkumuliraSe = New DevExpress.XtraEditors.CheckEdit()
        Me.lbnKreditor = New DevExpress.XtraEditors.LabelControl()
        Me.txtKreditor = New DevExpress.XtraEditors.TextEdit()
        Me.lblKreditor = New DevExpress.XtraEditors.LabelControl()
        Me.txtPozivNaBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblPozivNaBroj = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznosRate = New DevExpress.XtraEditors.CalcEdit()
        Me.cePocetnoStanje = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnZaposleni = New DevExpress.XtraEditors.LabelControl()
        Me.cbAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblIznosRate = New DevExpress.XtraEditors.LabelControl()
        Me.lblPocetnoStanje = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtZaposleni = New DevExpress.XtraEditors.TextEdit()
        Me.lblZaposleni = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent11 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtBrojRacuna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbKaoPostotak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAkumuliraSe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKreditor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPozivNaBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePocetnoStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaposleni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(815, 80)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" &
    "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(739, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 0
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 86)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(684, 486)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKR_ID, Me.colKR_KREDITORID, Me.colKREDITOR, Me.colKR_RADNIKID, Me.colRADNIK, Me.colKR_POZIVNABROJ, Me.colKR_OPIS, Me.colKR_POCETNOSTANJE, Me.colKR_IZNOSRATE, Me.colKR_KAOPOSTOTAK, Me.colKR_DODAJESENAPOCETNO, Me.colKR_AKTIVNO, Me.colKR_BROJRACUNA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.GroupCount = 1
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colKREDITOR, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colKR_ID
        '
        Me.colKR_ID.FieldName = "KR_ID"
        Me.colKR_ID.Name = "colKR_ID"
        Me.colKR_ID.OptionsColumn.AllowEdit = False
        Me.colKR_ID.OptionsColumn.AllowFocus = False
        Me.colKR_ID.Width = 81
        '
        'colKR_KREDITORID
        '
        Me.colKR_KREDITORID.FieldName = "KR_KREDITORID"
        Me.colKR_KREDITORID.Name = "colKR_KREDITORID"
        Me.colKR_KREDITORID.OptionsColumn.AllowEdit = False
        Me.colKR_KREDITORID.OptionsColumn.AllowFocus = False
        Me.colKR_KREDITORID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_KREDITORID.Visible = True
        Me.colKR_KREDITORID.VisibleIndex = 0
        '
        'colKREDITOR
        '
        Me.colKREDITOR.FieldName = "KREDITOR"
        Me.colKREDITOR.Name = "colKREDITOR"
        Me.colKREDITOR.OptionsColumn.AllowEdit = False
        Me.colKREDITOR.OptionsColumn.AllowFocus = False
        Me.colKREDITOR.Width = 72
        '
        'colKR_RADNIKID
        '
        Me.colKR_RADNIKID.FieldName = "KR_RADNIKID"
        Me.colKR_RADNIKID.Name = "colKR_RADNIKID"
        Me.colKR_RADNIKID.OptionsColumn.AllowEdit = False
        Me.colKR_RADNIKID.OptionsColumn.AllowFocus = False
        Me.colKR_RADNIKID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_RADNIKID.Visible = True
        Me.colKR_RADNIKID.VisibleIndex = 1
        Me.colKR_RADNIKID.Width = 84
        '
        'colRADNIK
        '
        Me.colRADNIK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRADNIK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRADNIK.FieldName = "RADNIK"
        Me.colRADNIK.Name = "colRADNIK"
        Me.colRADNIK.OptionsColumn.AllowEdit = False
        Me.colRADNIK.OptionsColumn.AllowFocus = False
        Me.colRADNIK.Visible = True
        Me.colRADNIK.VisibleIndex = 2
        '
        'colKR_POZIVNABROJ
        '
        Me.colKR_POZIVNABROJ.FieldName = "KR_POZIVNABROJ"
        Me.colKR_POZIVNABROJ.Name = "colKR_POZIVNABROJ"
        Me.colKR_POZIVNABROJ.OptionsColumn.AllowEdit = False
        Me.colKR_POZIVNABROJ.OptionsColumn.AllowFocus = False
        Me.colKR_POZIVNABROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_POZIVNABROJ.Visible = True
        Me.colKR_POZIVNABROJ.VisibleIndex = 3
        '
        'colKR_OPIS
        '
        Me.colKR_OPIS.FieldName = "KR_OPIS"
        Me.colKR_OPIS.Name = "colKR_OPIS"
        Me.colKR_OPIS.OptionsColumn.AllowEdit = False
        Me.colKR_OPIS.OptionsColumn.AllowFocus = False
        Me.colKR_OPIS.Visible = True
        Me.colKR_OPIS.VisibleIndex = 4
        '
        'colKR_POCETNOSTANJE
        '
        Me.colKR_POCETNOSTANJE.DisplayFormat.FormatString = "n2"
        Me.colKR_POCETNOSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKR_POCETNOSTANJE.FieldName = "KR_POCETNOSTANJE"
        Me.colKR_POCETNOSTANJE.Name = "colKR_POCETNOSTANJE"
        Me.colKR_POCETNOSTANJE.OptionsColumn.AllowEdit = False
        Me.colKR_POCETNOSTANJE.OptionsColumn.AllowFocus = False
        Me.colKR_POCETNOSTANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_POCETNOSTANJE.Visible = True
        Me.colKR_POCETNOSTANJE.VisibleIndex = 5
        Me.colKR_POCETNOSTANJE.Width = 62
        '
        'colKR_IZNOSRATE
        '
        Me.colKR_IZNOSRATE.DisplayFormat.FormatString = "n2"
        Me.colKR_IZNOSRATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKR_IZNOSRATE.FieldName = "KR_IZNOSRATE"
        Me.colKR_IZNOSRATE.Name = "colKR_IZNOSRATE"
        Me.colKR_IZNOSRATE.OptionsColumn.AllowEdit = False
        Me.colKR_IZNOSRATE.OptionsColumn.AllowFocus = False
        Me.colKR_IZNOSRATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_IZNOSRATE.Visible = True
        Me.colKR_IZNOSRATE.VisibleIndex = 6
        Me.colKR_IZNOSRATE.Width = 62
        '
        'colKR_KAOPOSTOTAK
        '
        Me.colKR_KAOPOSTOTAK.FieldName = "KR_KAOPOSTOTAK"
        Me.colKR_KAOPOSTOTAK.Name = "colKR_KAOPOSTOTAK"
        Me.colKR_KAOPOSTOTAK.OptionsColumn.AllowEdit = False
        Me.colKR_KAOPOSTOTAK.OptionsColumn.AllowFocus = False
        Me.colKR_KAOPOSTOTAK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_KAOPOSTOTAK.Visible = True
        Me.colKR_KAOPOSTOTAK.VisibleIndex = 7
        Me.colKR_KAOPOSTOTAK.Width = 62
        '
        'colKR_DODAJESENAPOCETNO
        '
        Me.colKR_DODAJESENAPOCETNO.FieldName = "KR_DODAJESENAPOCETNO"
        Me.colKR_DODAJESENAPOCETNO.Name = "colKR_DODAJESENAPOCETNO"
        Me.colKR_DODAJESENAPOCETNO.OptionsColumn.AllowEdit = False
        Me.colKR_DODAJESENAPOCETNO.OptionsColumn.AllowFocus = False
        Me.colKR_DODAJESENAPOCETNO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_DODAJESENAPOCETNO.Tag = False
        Me.colKR_DODAJESENAPOCETNO.Visible = True
        Me.colKR_DODAJESENAPOCETNO.VisibleIndex = 8
        Me.colKR_DODAJESENAPOCETNO.Width = 62
        '
        'colKR_AKTIVNO
        '
        Me.colKR_AKTIVNO.FieldName = "KR_AKTIVNO"
        Me.colKR_AKTIVNO.Name = "colKR_AKTIVNO"
        Me.colKR_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colKR_AKTIVNO.OptionsColumn.AllowFocus = False
        '
        'colKR_BROJRACUNA
        '
        Me.colKR_BROJRACUNA.FieldName = "KR_BROJRACUNA"
        Me.colKR_BROJRACUNA.Name = "colKR_BROJRACUNA"
        Me.colKR_BROJRACUNA.OptionsColumn.AllowEdit = False
        Me.colKR_BROJRACUNA.OptionsColumn.AllowFocus = False
        Me.colKR_BROJRACUNA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKR_BROJRACUNA.Visible = True
        Me.colKR_BROJRACUNA.VisibleIndex = 9
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(707, 540)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(707, 500)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 5
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(707, 462)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 4
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(707, 424)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 3
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(707, 386)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 2
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(73, 163)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(684, 486)
        Me.xTC.TabIndex = 9
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.txtBrojRacuna)
        Me.xTP1.Controls.Add(Me.lblBrojRacuna)
        Me.xTP1.Controls.Add(Me.cbKaoPostotak)
        Me.xTP1.Controls.Add(Me.cbAkumuliraSe)
        Me.xTP1.Controls.Add(Me.lbnKreditor)
        Me.xTP1.Controls.Add(Me.txtKreditor)
        Me.xTP1.Controls.Add(Me.lblKreditor)
        Me.xTP1.Controls.Add(Me.txtPozivNaBroj)
        Me.xTP1.Controls.Add(Me.lblPozivNaBroj)
        Me.xTP1.Controls.Add(Me.ceIznosRate)
        Me.xTP1.Controls.Add(Me.cePocetnoStanje)
        Me.xTP1.Controls.Add(Me.lbnZaposleni)
        Me.xTP1.Controls.Add(Me.cbAktivno)
        Me.xTP1.Controls.Add(Me.lblIznosRate)
        Me.xTP1.Controls.Add(Me.lblPocetnoStanje)
        Me.xTP1.Controls.Add(Me.txtOpis)
        Me.xTP1.Controls.Add(Me.lblOpis)
        Me.xTP1.Controls.Add(Me.txtZaposleni)
        Me.xTP1.Controls.Add(Me.lblZaposleni)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(682, 461)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'txtBrojRacuna
        '
        Me.txtBrojRacuna.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBrojRacuna.EditValue = ""
        Me.txtBrojRacuna.EnterMoveNextControl = True
        Me.txtBrojRacuna.Location = New System.Drawing.Point(85, 332)
        Me.txtBrojRacuna.Name = "txtBrojRacuna"
        Me.txtBrojRacuna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojRacuna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojRacuna.Properties.MaxLength = 16
        Me.txtBrojRacuna.Size = New System.Drawing.Size(414, 20)
        Me.txtBrojRacuna.TabIndex = 15
        '
        'lblBrojRacuna
        '
        Me.lblBrojRacuna.Location = New System.Drawing.Point(85, 313)
        Me.lblBrojRacuna.Name = "lblBrojRacuna"
        Me.lblBrojRacuna.Size = New System.Drawing.Size(65, 13)
        Me.lblBrojRacuna.TabIndex = 14
        Me.lblBrojRacuna.Text = "lblBrojRacuna"
        '
        'cbKaoPostotak
        '
        Me.cbKaoPostotak.EnterMoveNextControl = True
        Me.cbKaoPostotak.Location = New System.Drawing.Point(83, 383)
        Me.cbKaoPostotak.Name = "cbKaoPostotak"
        Me.cbKaoPostotak.Properties.Caption = "cbKaoPostotak"
        Me.cbKaoPostotak.Size = New System.Drawing.Size(355, 20)
        Me.cbKaoPostotak.TabIndex = 17
        '
        'cbAkumuliraSe
        '
        Me.cbAkumuliraSe.EnterMoveNextControl = True
        Me.cbAkumuliraSe.Location = New System.Drawing.Point(83, 358)
        Me.cbAkumuliraSe.Name = "cbAkumuliraSe"
        Me.cbAkumuliraSe.Properties.Caption = "cbAkumuliraSe"
        Me.cbAkumuliraSe.Size = New System.Drawing.Size(355, 20)
        Me.cbAkumuliraSe.TabIndex = 16
        '
        'lbnKreditor
        '
        Me.lbnKreditor.Location = New System.Drawing.Point(218, 65)
        Me.lbnKreditor.Name = "lbnKreditor"
        Me.lbnKreditor.Size = New System.Drawing.Size(52, 13)
        Me.lbnKreditor.TabIndex = 2
        Me.lbnKreditor.Text = "lbnKreditor"
        '
        'txtKreditor
        '
        Me.txtKreditor.EditValue = ""
        Me.txtKreditor.EnterMoveNextControl = True
        Me.txtKreditor.Location = New System.Drawing.Point(85, 62)
        Me.txtKreditor.Name = "txtKreditor"
        Me.txtKreditor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKreditor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKreditor.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKreditor.Properties.MaxLength = 10
        Me.txtKreditor.Size = New System.Drawing.Size(127, 20)
        Me.txtKreditor.TabIndex = 1
        '
        'lblKreditor
        '
        Me.lblKreditor.Location = New System.Drawing.Point(85, 43)
        Me.lblKreditor.Name = "lblKreditor"
        Me.lblKreditor.Size = New System.Drawing.Size(48, 13)
        Me.lblKreditor.TabIndex = 0
        Me.lblKreditor.Text = "lblKreditor"
        '
        'txtPozivNaBroj
        '
        Me.txtPozivNaBroj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPozivNaBroj.EditValue = ""
        Me.txtPozivNaBroj.EnterMoveNextControl = True
        Me.txtPozivNaBroj.Location = New System.Drawing.Point(85, 287)
        Me.txtPozivNaBroj.Name = "txtPozivNaBroj"
        Me.txtPozivNaBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPozivNaBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPozivNaBroj.Properties.MaxLength = 100
        Me.txtPozivNaBroj.Size = New System.Drawing.Size(414, 20)
        Me.txtPozivNaBroj.TabIndex = 13
        '
        'lblPozivNaBroj
        '
        Me.lblPozivNaBroj.Location = New System.Drawing.Point(85, 268)
        Me.lblPozivNaBroj.Name = "lblPozivNaBroj"
        Me.lblPozivNaBroj.Size = New System.Drawing.Size(67, 13)
        Me.lblPozivNaBroj.TabIndex = 12
        Me.lblPozivNaBroj.Text = "lblPozivNaBroj"
        '
        'ceIznosRate
        '
        Me.ceIznosRate.EnterMoveNextControl = True
        Me.ceIznosRate.Location = New System.Drawing.Point(85, 242)
        Me.ceIznosRate.Name = "ceIznosRate"
        Me.ceIznosRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosRate.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosRate.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosRate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosRate.Properties.Mask.EditMask = "n2"
        Me.ceIznosRate.Size = New System.Drawing.Size(127, 20)
        Me.ceIznosRate.TabIndex = 11
        '
        'cePocetnoStanje
        '
        Me.cePocetnoStanje.EnterMoveNextControl = True
        Me.cePocetnoStanje.Location = New System.Drawing.Point(85, 197)
        Me.cePocetnoStanje.Name = "cePocetnoStanje"
        Me.cePocetnoStanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePocetnoStanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePocetnoStanje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePocetnoStanje.Properties.DisplayFormat.FormatString = "n2"
        Me.cePocetnoStanje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePocetnoStanje.Properties.EditFormat.FormatString = "n2"
        Me.cePocetnoStanje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePocetnoStanje.Properties.Mask.EditMask = "n2"
        Me.cePocetnoStanje.Size = New System.Drawing.Size(127, 20)
        Me.cePocetnoStanje.TabIndex = 9
        '
        'lbnZaposleni
        '
        Me.lbnZaposleni.Location = New System.Drawing.Point(218, 110)
        Me.lbnZaposleni.Name = "lbnZaposleni"
        Me.lbnZaposleni.Size = New System.Drawing.Size(59, 13)
        Me.lbnZaposleni.TabIndex = 5
        Me.lbnZaposleni.Text = "lbnZaposleni"
        '
        'cbAktivno
        '
        Me.cbAktivno.EnterMoveNextControl = True
        Me.cbAktivno.Location = New System.Drawing.Point(83, 408)
        Me.cbAktivno.Name = "cbAktivno"
        Me.cbAktivno.Properties.Caption = "cbAktivno"
        Me.cbAktivno.Size = New System.Drawing.Size(355, 20)
        Me.cbAktivno.TabIndex = 18
        '
        'lblIznosRate
        '
        Me.lblIznosRate.Location = New System.Drawing.Point(85, 223)
        Me.lblIznosRate.Name = "lblIznosRate"
        Me.lblIznosRate.Size = New System.Drawing.Size(59, 13)
        Me.lblIznosRate.TabIndex = 10
        Me.lblIznosRate.Text = "lblIznosRate"
        '
        'lblPocetnoStanje
        '
        Me.lblPocetnoStanje.Location = New System.Drawing.Point(85, 178)
        Me.lblPocetnoStanje.Name = "lblPocetnoStanje"
        Me.lblPocetnoStanje.Size = New System.Drawing.Size(80, 13)
        Me.lblPocetnoStanje.TabIndex = 8
        Me.lblPocetnoStanje.Text = "lblPocetnoStanje"
        '
        'txtOpis
        '
        Me.txtOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOpis.EditValue = ""
        Me.txtOpis.EnterMoveNextControl = True
        Me.txtOpis.Location = New System.Drawing.Point(85, 152)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpis.Properties.MaxLength = 100
        Me.txtOpis.Size = New System.Drawing.Size(414, 20)
        Me.txtOpis.TabIndex = 7
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(85, 133)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(31, 13)
        Me.lblOpis.TabIndex = 6
        Me.lblOpis.Text = "lblOpis"
        '
        'txtZaposleni
        '
        Me.txtZaposleni.EditValue = ""
        Me.txtZaposleni.EnterMoveNextControl = True
        Me.txtZaposleni.Location = New System.Drawing.Point(85, 107)
        Me.txtZaposleni.Name = "txtZaposleni"
        Me.txtZaposleni.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZaposleni.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZaposleni.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtZaposleni.Properties.MaxLength = 10
        Me.txtZaposleni.Size = New System.Drawing.Size(127, 20)
        Me.txtZaposleni.TabIndex = 4
        '
        'lblZaposleni
        '
        Me.lblZaposleni.Location = New System.Drawing.Point(85, 88)
        Me.lblZaposleni.Name = "lblZaposleni"
        Me.lblZaposleni.Size = New System.Drawing.Size(55, 13)
        Me.lblZaposleni.TabIndex = 3
        Me.lblZaposleni.Text = "lblZaposleni"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Krediti"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Krediti"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Krediti"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Krediti"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Krediti"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent11})
        '
        'PrintableComponent11
        '
        Me.PrintableComponent11.Component = Me.GCC
        Me.PrintableComponent11.Margins = New System.Drawing.Printing.Margins(70, 40, 40, 40)
        Me.PrintableComponent11.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent11.PrintingSystemBase = Me.PrintGControl
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(780, 86)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 5
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 10
        '
        'PlateKreditiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(815, 584)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PlateKreditiForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(680, 530)
        Me.Name = "PlateKreditiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateKreditiForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtBrojRacuna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbKaoPostotak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAkumuliraSe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKreditor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPozivNaBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePocetnoStanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaposleni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKR_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_KREDITORID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKREDITOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_RADNIKID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRADNIK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_POZIVNABROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cbAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblIznosRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPocetnoStanje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtZaposleni As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblZaposleni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colKR_POCETNOSTANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_IZNOSRATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_KAOPOSTOTAK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_DODAJESENAPOCETNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKR_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbnZaposleni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbKaoPostotak As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbAkumuliraSe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbnKreditor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKreditor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKreditor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPozivNaBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPozivNaBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznosRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePocetnoStanje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent11 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents txtBrojRacuna As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojRacuna As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colKR_BROJRACUNA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
End Class
