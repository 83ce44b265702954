<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKSchemeKnjizenjaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKSchemeKnjizenjaForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSH_Template = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_SHEMA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_Partner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_Konto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_Konto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_Konto3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_ODBITNIPDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH_TROSAK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.RG = New DevExpress.XtraEditors.RadioGroup()
        Me.txtOpisKnjizenja = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpisKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.lblOpisKonta = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPDV = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoPDV = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoPDV = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoTroska = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoTroska = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoTroska = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKonto = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtKonto = New DevExpress.XtraEditors.TextEdit()
        Me.lblKonto = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtTemplate = New DevExpress.XtraEditors.TextEdit()
        Me.lblTemplate = New DevExpress.XtraEditors.LabelControl()
        Me.xTP2 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbnTrosak2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTrosak2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblTrosak2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceOdbitniPDV = New DevExpress.XtraEditors.CheckEdit()
        Me.lbnObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.txtObrJed = New DevExpress.XtraEditors.TextEdit()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.RG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoTroska.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTemplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTP2.SuspendLayout()
        CType(Me.txtTrosak2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOdbitniPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(656, 80)
        Me.lblTIP.TabIndex = 1
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" &
    "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(580, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 86)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(521, 385)
        Me.GControl.TabIndex = 3
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSH_Template, Me.colSH_SHEMA, Me.colSH_Partner, Me.colSH_Konto1, Me.colSH_Konto2, Me.colSH_Konto3, Me.colSH_ID, Me.colSH_AKTIVNO, Me.colSH_OBRJED, Me.colSH_ODBITNIPDV, Me.colSH_TROSAK2})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSH_Konto1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSH_Template
        '
        Me.colSH_Template.Caption = "Template"
        Me.colSH_Template.FieldName = "SH_TEMPLATE"
        Me.colSH_Template.Name = "colSH_Template"
        Me.colSH_Template.OptionsColumn.AllowEdit = False
        Me.colSH_Template.OptionsColumn.AllowFocus = False
        Me.colSH_Template.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSH_Template.Visible = True
        Me.colSH_Template.VisibleIndex = 0
        Me.colSH_Template.Width = 116
        '
        'colSH_SHEMA
        '
        Me.colSH_SHEMA.FieldName = "SH_SHEMA"
        Me.colSH_SHEMA.Name = "colSH_SHEMA"
        Me.colSH_SHEMA.OptionsColumn.AllowEdit = False
        Me.colSH_SHEMA.OptionsColumn.AllowFocus = False
        Me.colSH_SHEMA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSH_SHEMA.Visible = True
        Me.colSH_SHEMA.VisibleIndex = 1
        Me.colSH_SHEMA.Width = 150
        '
        'colSH_Partner
        '
        Me.colSH_Partner.Caption = "SH_Partner"
        Me.colSH_Partner.FieldName = "SH_PARTNER"
        Me.colSH_Partner.Name = "colSH_Partner"
        Me.colSH_Partner.OptionsColumn.AllowEdit = False
        Me.colSH_Partner.OptionsColumn.AllowFocus = False
        Me.colSH_Partner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSH_Partner.Visible = True
        Me.colSH_Partner.VisibleIndex = 2
        Me.colSH_Partner.Width = 70
        '
        'colSH_Konto1
        '
        Me.colSH_Konto1.Caption = "Konto"
        Me.colSH_Konto1.FieldName = "SH_KONTO1"
        Me.colSH_Konto1.Name = "colSH_Konto1"
        Me.colSH_Konto1.OptionsColumn.AllowEdit = False
        Me.colSH_Konto1.OptionsColumn.AllowFocus = False
        Me.colSH_Konto1.OptionsColumn.FixedWidth = True
        Me.colSH_Konto1.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSH_Konto1.Visible = True
        Me.colSH_Konto1.VisibleIndex = 3
        Me.colSH_Konto1.Width = 81
        '
        'colSH_Konto2
        '
        Me.colSH_Konto2.Caption = "SH_Konto2"
        Me.colSH_Konto2.FieldName = "SH_KONTO2"
        Me.colSH_Konto2.Name = "colSH_Konto2"
        Me.colSH_Konto2.OptionsColumn.AllowEdit = False
        Me.colSH_Konto2.OptionsColumn.AllowFocus = False
        Me.colSH_Konto2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSH_Konto2.Visible = True
        Me.colSH_Konto2.VisibleIndex = 4
        Me.colSH_Konto2.Width = 50
        '
        'colSH_Konto3
        '
        Me.colSH_Konto3.Caption = "SH_Konto3"
        Me.colSH_Konto3.FieldName = "SH_KONTO3"
        Me.colSH_Konto3.Name = "colSH_Konto3"
        Me.colSH_Konto3.OptionsColumn.AllowEdit = False
        Me.colSH_Konto3.OptionsColumn.AllowFocus = False
        Me.colSH_Konto3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSH_Konto3.Visible = True
        Me.colSH_Konto3.VisibleIndex = 5
        Me.colSH_Konto3.Width = 52
        '
        'colSH_ID
        '
        Me.colSH_ID.Caption = "SH_ID"
        Me.colSH_ID.FieldName = "SH_ID"
        Me.colSH_ID.Name = "colSH_ID"
        Me.colSH_ID.OptionsColumn.AllowEdit = False
        Me.colSH_ID.OptionsColumn.AllowFocus = False
        Me.colSH_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSH_AKTIVNO
        '
        Me.colSH_AKTIVNO.Caption = "isKIF"
        Me.colSH_AKTIVNO.FieldName = "SH_AKTIVNO"
        Me.colSH_AKTIVNO.Name = "colSH_AKTIVNO"
        Me.colSH_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colSH_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colSH_AKTIVNO.Visible = True
        Me.colSH_AKTIVNO.VisibleIndex = 6
        '
        'colSH_OBRJED
        '
        Me.colSH_OBRJED.Caption = "obrjed"
        Me.colSH_OBRJED.FieldName = "SH_OBRJED"
        Me.colSH_OBRJED.Name = "colSH_OBRJED"
        Me.colSH_OBRJED.OptionsColumn.AllowEdit = False
        Me.colSH_OBRJED.OptionsColumn.AllowFocus = False
        Me.colSH_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colSH_ODBITNIPDV
        '
        Me.colSH_ODBITNIPDV.Caption = "odbitni pdv"
        Me.colSH_ODBITNIPDV.FieldName = "SH_ODBITNIPDV"
        Me.colSH_ODBITNIPDV.Name = "colSH_ODBITNIPDV"
        Me.colSH_ODBITNIPDV.OptionsColumn.AllowEdit = False
        Me.colSH_ODBITNIPDV.OptionsColumn.AllowFocus = False
        Me.colSH_ODBITNIPDV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colSH_TROSAK2
        '
        Me.colSH_TROSAK2.Caption = "trosak 2"
        Me.colSH_TROSAK2.FieldName = "SH_TROSAK2"
        Me.colSH_TROSAK2.Name = "colSH_TROSAK2"
        Me.colSH_TROSAK2.OptionsColumn.AllowEdit = False
        Me.colSH_TROSAK2.OptionsColumn.AllowFocus = False
        Me.colSH_TROSAK2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(548, 439)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(548, 399)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(548, 361)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(548, 323)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(548, 285)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(68, 46)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(520, 385)
        Me.xTC.TabIndex = 11
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1, Me.xTP2})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.xTP1.Appearance.PageClient.Options.UseBackColor = True
        Me.xTP1.Controls.Add(Me.RG)
        Me.xTP1.Controls.Add(Me.txtOpisKnjizenja)
        Me.xTP1.Controls.Add(Me.lblOpisKnjizenja)
        Me.xTP1.Controls.Add(Me.lblOpisKonta)
        Me.xTP1.Controls.Add(Me.lbnKontoPDV)
        Me.xTP1.Controls.Add(Me.txtKontoPDV)
        Me.xTP1.Controls.Add(Me.lblKontoPDV)
        Me.xTP1.Controls.Add(Me.lbnKontoTroska)
        Me.xTP1.Controls.Add(Me.txtKontoTroska)
        Me.xTP1.Controls.Add(Me.lblKontoTroska)
        Me.xTP1.Controls.Add(Me.lbnKonto)
        Me.xTP1.Controls.Add(Me.lbnPartner)
        Me.xTP1.Controls.Add(Me.txtKonto)
        Me.xTP1.Controls.Add(Me.lblKonto)
        Me.xTP1.Controls.Add(Me.txtPartner)
        Me.xTP1.Controls.Add(Me.lblPartner)
        Me.xTP1.Controls.Add(Me.txtTemplate)
        Me.xTP1.Controls.Add(Me.lblTemplate)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(518, 360)
        Me.xTP1.Text = "osnovno"
        '
        'RG
        '
        Me.RG.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RG.EditValue = CType(0S, Short)
        Me.RG.EnterMoveNextControl = True
        Me.RG.Location = New System.Drawing.Point(69, 309)
        Me.RG.Name = "RG"
        Me.RG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RG.Properties.Appearance.Options.UseBackColor = True
        Me.RG.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RG.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "ulaz"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "izlaz")})
        Me.RG.Size = New System.Drawing.Size(430, 33)
        Me.RG.TabIndex = 18
        '
        'txtOpisKnjizenja
        '
        Me.txtOpisKnjizenja.EditValue = ""
        Me.txtOpisKnjizenja.EnterMoveNextControl = True
        Me.txtOpisKnjizenja.Location = New System.Drawing.Point(69, 77)
        Me.txtOpisKnjizenja.Name = "txtOpisKnjizenja"
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpisKnjizenja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpisKnjizenja.Properties.MaxLength = 50
        Me.txtOpisKnjizenja.Size = New System.Drawing.Size(248, 20)
        Me.txtOpisKnjizenja.TabIndex = 3
        '
        'lblOpisKnjizenja
        '
        Me.lblOpisKnjizenja.Location = New System.Drawing.Point(69, 58)
        Me.lblOpisKnjizenja.Name = "lblOpisKnjizenja"
        Me.lblOpisKnjizenja.Size = New System.Drawing.Size(74, 13)
        Me.lblOpisKnjizenja.TabIndex = 2
        Me.lblOpisKnjizenja.Text = "lblOpisKnjizenja"
        '
        'lblOpisKonta
        '
        Me.lblOpisKonta.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpisKonta.Appearance.Options.UseFont = True
        Me.lblOpisKonta.Location = New System.Drawing.Point(69, 155)
        Me.lblOpisKonta.Name = "lblOpisKonta"
        Me.lblOpisKonta.Size = New System.Drawing.Size(70, 13)
        Me.lblOpisKonta.TabIndex = 7
        Me.lblOpisKonta.Text = "lblOpisKonta"
        '
        'lbnKontoPDV
        '
        Me.lbnKontoPDV.Location = New System.Drawing.Point(188, 286)
        Me.lbnKontoPDV.Name = "lbnKontoPDV"
        Me.lbnKontoPDV.Size = New System.Drawing.Size(61, 13)
        Me.lbnKontoPDV.TabIndex = 16
        Me.lbnKontoPDV.Text = "lbnKontoPDV"
        '
        'txtKontoPDV
        '
        Me.txtKontoPDV.EditValue = ""
        Me.txtKontoPDV.EnterMoveNextControl = True
        Me.txtKontoPDV.Location = New System.Drawing.Point(69, 283)
        Me.txtKontoPDV.Name = "txtKontoPDV"
        Me.txtKontoPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPDV.Properties.MaxLength = 10
        Me.txtKontoPDV.Size = New System.Drawing.Size(113, 20)
        Me.txtKontoPDV.TabIndex = 15
        '
        'lblKontoPDV
        '
        Me.lblKontoPDV.Location = New System.Drawing.Point(69, 264)
        Me.lblKontoPDV.Name = "lblKontoPDV"
        Me.lblKontoPDV.Size = New System.Drawing.Size(57, 13)
        Me.lblKontoPDV.TabIndex = 14
        Me.lblKontoPDV.Text = "lblKontoPDV"
        '
        'lbnKontoTroska
        '
        Me.lbnKontoTroska.Location = New System.Drawing.Point(188, 241)
        Me.lbnKontoTroska.Name = "lbnKontoTroska"
        Me.lbnKontoTroska.Size = New System.Drawing.Size(74, 13)
        Me.lbnKontoTroska.TabIndex = 13
        Me.lbnKontoTroska.Text = "lbnKontoTroska"
        '
        'txtKontoTroska
        '
        Me.txtKontoTroska.EditValue = ""
        Me.txtKontoTroska.EnterMoveNextControl = True
        Me.txtKontoTroska.Location = New System.Drawing.Point(69, 238)
        Me.txtKontoTroska.Name = "txtKontoTroska"
        Me.txtKontoTroska.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoTroska.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoTroska.Properties.MaxLength = 10
        Me.txtKontoTroska.Size = New System.Drawing.Size(113, 20)
        Me.txtKontoTroska.TabIndex = 12
        '
        'lblKontoTroska
        '
        Me.lblKontoTroska.Location = New System.Drawing.Point(69, 219)
        Me.lblKontoTroska.Name = "lblKontoTroska"
        Me.lblKontoTroska.Size = New System.Drawing.Size(70, 13)
        Me.lblKontoTroska.TabIndex = 11
        Me.lblKontoTroska.Text = "lblKontoTroska"
        '
        'lbnKonto
        '
        Me.lbnKonto.Location = New System.Drawing.Point(188, 196)
        Me.lbnKonto.Name = "lbnKonto"
        Me.lbnKonto.Size = New System.Drawing.Size(42, 13)
        Me.lbnKonto.TabIndex = 10
        Me.lbnKonto.Text = "lbnKonto"
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(188, 125)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 6
        Me.lbnPartner.Text = "lbnPartner"
        '
        'txtKonto
        '
        Me.txtKonto.EditValue = ""
        Me.txtKonto.EnterMoveNextControl = True
        Me.txtKonto.Location = New System.Drawing.Point(69, 193)
        Me.txtKonto.Name = "txtKonto"
        Me.txtKonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKonto.Properties.MaxLength = 10
        Me.txtKonto.Size = New System.Drawing.Size(113, 20)
        Me.txtKonto.TabIndex = 9
        '
        'lblKonto
        '
        Me.lblKonto.Location = New System.Drawing.Point(69, 174)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Size = New System.Drawing.Size(38, 13)
        Me.lblKonto.TabIndex = 8
        Me.lblKonto.Text = "lblKonto"
        '
        'txtPartner
        '
        Me.txtPartner.EditValue = ""
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(69, 122)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(113, 20)
        Me.txtPartner.TabIndex = 5
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(69, 103)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 4
        Me.lblPartner.Text = "lblPartner"
        '
        'txtTemplate
        '
        Me.txtTemplate.EditValue = ""
        Me.txtTemplate.EnterMoveNextControl = True
        Me.txtTemplate.Location = New System.Drawing.Point(69, 32)
        Me.txtTemplate.Name = "txtTemplate"
        Me.txtTemplate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTemplate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTemplate.Properties.MaxLength = 20
        Me.txtTemplate.Size = New System.Drawing.Size(248, 20)
        Me.txtTemplate.TabIndex = 1
        '
        'lblTemplate
        '
        Me.lblTemplate.Location = New System.Drawing.Point(69, 13)
        Me.lblTemplate.Name = "lblTemplate"
        Me.lblTemplate.Size = New System.Drawing.Size(54, 13)
        Me.lblTemplate.TabIndex = 0
        Me.lblTemplate.Text = "lblTemplate"
        '
        'xTP2
        '
        Me.xTP2.Controls.Add(Me.lbnTrosak2)
        Me.xTP2.Controls.Add(Me.txtTrosak2)
        Me.xTP2.Controls.Add(Me.lblTrosak2)
        Me.xTP2.Controls.Add(Me.ceOdbitniPDV)
        Me.xTP2.Controls.Add(Me.lbnObrJed)
        Me.xTP2.Controls.Add(Me.txtObrJed)
        Me.xTP2.Controls.Add(Me.lblObrJed)
        Me.xTP2.Name = "xTP2"
        Me.xTP2.Size = New System.Drawing.Size(518, 360)
        Me.xTP2.Text = "eslog"
        '
        'lbnTrosak2
        '
        Me.lbnTrosak2.Location = New System.Drawing.Point(152, 132)
        Me.lbnTrosak2.Name = "lbnTrosak2"
        Me.lbnTrosak2.Size = New System.Drawing.Size(52, 13)
        Me.lbnTrosak2.TabIndex = 22
        Me.lbnTrosak2.Text = "lbnTrosak2"
        '
        'txtTrosak2
        '
        Me.txtTrosak2.EditValue = ""
        Me.txtTrosak2.EnterMoveNextControl = True
        Me.txtTrosak2.Location = New System.Drawing.Point(33, 129)
        Me.txtTrosak2.Name = "txtTrosak2"
        Me.txtTrosak2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosak2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosak2.Properties.MaxLength = 10
        Me.txtTrosak2.Size = New System.Drawing.Size(113, 20)
        Me.txtTrosak2.TabIndex = 21
        '
        'lblTrosak2
        '
        Me.lblTrosak2.Location = New System.Drawing.Point(33, 110)
        Me.lblTrosak2.Name = "lblTrosak2"
        Me.lblTrosak2.Size = New System.Drawing.Size(48, 13)
        Me.lblTrosak2.TabIndex = 20
        Me.lblTrosak2.Text = "lblTrosak2"
        '
        'ceOdbitniPDV
        '
        Me.ceOdbitniPDV.EnterMoveNextControl = True
        Me.ceOdbitniPDV.Location = New System.Drawing.Point(33, 72)
        Me.ceOdbitniPDV.Name = "ceOdbitniPDV"
        Me.ceOdbitniPDV.Properties.Caption = "ceOdbitniPDV"
        Me.ceOdbitniPDV.Size = New System.Drawing.Size(128, 20)
        Me.ceOdbitniPDV.TabIndex = 19
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(152, 49)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 13
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EditValue = ""
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(33, 46)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(113, 20)
        Me.txtObrJed.TabIndex = 12
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(33, 27)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 11
        Me.lblObrJed.Text = "lblObrJed"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(618, 86)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 12
        '
        'GKSchemeKnjizenjaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(656, 483)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(658, 515)
        Me.Name = "GKSchemeKnjizenjaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKSchemeKnjizenja"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.RG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoTroska.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTemplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTP2.ResumeLayout(False)
        Me.xTP2.PerformLayout()
        CType(Me.txtTrosak2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOdbitniPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSH_Konto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtKonto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTemplate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTemplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSH_Partner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSH_Template As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSH_Konto2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSH_Konto3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbnKontoPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKontoPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoTroska As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoTroska As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKontoTroska As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSH_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblOpisKonta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpisKnjizenja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpisKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSH_SHEMA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colSH_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RG As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents xTP2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnTrosak2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrosak2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTrosak2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOdbitniPDV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colSH_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSH_ODBITNIPDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSH_TROSAK2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
