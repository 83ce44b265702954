Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRMTipoviVrste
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRMTipoviVrste))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCTipovi = New DevExpress.XtraGrid.GridControl()
        Me.GVTipovi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepNacinPlacanja = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepIznosUplate = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GCVrste = New DevExpress.XtraGrid.GridControl()
        Me.GVVrste = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVR_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVR_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVR_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtNaziv2 = New DevExpress.XtraEditors.TextEdit()
        Me.ceNP_PROVIZIJA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNaziv2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCTipovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVTipovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVrste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVVrste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNP_PROVIZIJA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(439, 390)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(439, 350)
        Me.btnPrintaj.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(95, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(439, 312)
        Me.btnBrisi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(95, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(439, 274)
        Me.btnIzmjeni.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(95, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(439, 236)
        Me.btnNovi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(95, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "Novi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(457, 12)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 11
        '
        'GCTipovi
        '
        Me.GCTipovi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCTipovi.Location = New System.Drawing.Point(12, 12)
        Me.GCTipovi.MainView = Me.GVTipovi
        Me.GCTipovi.Name = "GCTipovi"
        Me.GCTipovi.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepNacinPlacanja, Me.RepIznosUplate})
        Me.GCTipovi.Size = New System.Drawing.Size(144, 408)
        Me.GCTipovi.TabIndex = 106
        Me.GCTipovi.TabStop = False
        Me.GCTipovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVTipovi})
        '
        'GVTipovi
        '
        Me.GVTipovi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTIP, Me.colTIPNAZIV})
        Me.GVTipovi.GridControl = Me.GCTipovi
        Me.GVTipovi.Name = "GVTipovi"
        Me.GVTipovi.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GVTipovi.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVTipovi.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVTipovi.OptionsCustomization.AllowFilter = False
        Me.GVTipovi.OptionsCustomization.AllowGroup = False
        Me.GVTipovi.OptionsNavigation.AutoFocusNewRow = True
        Me.GVTipovi.OptionsNavigation.UseTabKey = False
        Me.GVTipovi.OptionsView.ShowGroupPanel = False
        Me.GVTipovi.OptionsView.ShowIndicator = False
        Me.GVTipovi.ViewCaption = "mehaga"
        '
        'colTIP
        '
        Me.colTIP.Caption = "sifra"
        Me.colTIP.FieldName = "TIP"
        Me.colTIP.Name = "colTIP"
        Me.colTIP.OptionsColumn.AllowEdit = False
        Me.colTIP.OptionsColumn.AllowFocus = False
        Me.colTIP.OptionsColumn.ShowInCustomizationForm = False
        Me.colTIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colTIP.Width = 111
        '
        'colTIPNAZIV
        '
        Me.colTIPNAZIV.Caption = "naziv"
        Me.colTIPNAZIV.FieldName = "TIPNAZIV"
        Me.colTIPNAZIV.Name = "colTIPNAZIV"
        Me.colTIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colTIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colTIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colTIPNAZIV.Visible = True
        Me.colTIPNAZIV.VisibleIndex = 0
        Me.colTIPNAZIV.Width = 246
        '
        'RepNacinPlacanja
        '
        Me.RepNacinPlacanja.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepNacinPlacanja.AppearanceFocused.Options.UseBackColor = True
        Me.RepNacinPlacanja.AutoHeight = False
        Me.RepNacinPlacanja.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNacinPlacanja.ImmediatePopup = True
        Me.RepNacinPlacanja.Name = "RepNacinPlacanja"
        Me.RepNacinPlacanja.NullText = ""
        Me.RepNacinPlacanja.ShowFooter = False
        Me.RepNacinPlacanja.ShowHeader = False
        '
        'RepIznosUplate
        '
        Me.RepIznosUplate.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepIznosUplate.AppearanceFocused.Options.UseBackColor = True
        Me.RepIznosUplate.AutoHeight = False
        Me.RepIznosUplate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepIznosUplate.DisplayFormat.FormatString = "n2"
        Me.RepIznosUplate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.EditFormat.FormatString = "n2"
        Me.RepIznosUplate.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.Mask.EditMask = "n2"
        Me.RepIznosUplate.Name = "RepIznosUplate"
        '
        'GCVrste
        '
        Me.GCVrste.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVrste.Location = New System.Drawing.Point(162, 12)
        Me.GCVrste.MainView = Me.GVVrste
        Me.GCVrste.Name = "GCVrste"
        Me.GCVrste.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemCalcEdit1})
        Me.GCVrste.Size = New System.Drawing.Size(272, 408)
        Me.GCVrste.TabIndex = 107
        Me.GCVrste.TabStop = False
        Me.GCVrste.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVVrste})
        '
        'GVVrste
        '
        Me.GVVrste.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVR_ID, Me.colVR_NAZIV, Me.colVR_NAZIV2})
        Me.GVVrste.GridControl = Me.GCVrste
        Me.GVVrste.Name = "GVVrste"
        Me.GVVrste.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GVVrste.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVVrste.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVVrste.OptionsCustomization.AllowFilter = False
        Me.GVVrste.OptionsCustomization.AllowGroup = False
        Me.GVVrste.OptionsNavigation.AutoFocusNewRow = True
        Me.GVVrste.OptionsNavigation.UseTabKey = False
        Me.GVVrste.OptionsView.ShowGroupPanel = False
        Me.GVVrste.OptionsView.ShowIndicator = False
        Me.GVVrste.ViewCaption = "mehaga"
        '
        'colVR_ID
        '
        Me.colVR_ID.Caption = "id"
        Me.colVR_ID.FieldName = "VR_ID"
        Me.colVR_ID.Name = "colVR_ID"
        Me.colVR_ID.OptionsColumn.AllowEdit = False
        Me.colVR_ID.OptionsColumn.AllowFocus = False
        Me.colVR_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colVR_ID.Width = 111
        '
        'colVR_NAZIV
        '
        Me.colVR_NAZIV.Caption = "naziv"
        Me.colVR_NAZIV.FieldName = "VR_NAZIV"
        Me.colVR_NAZIV.Name = "colVR_NAZIV"
        Me.colVR_NAZIV.OptionsColumn.AllowEdit = False
        Me.colVR_NAZIV.OptionsColumn.AllowFocus = False
        Me.colVR_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVR_NAZIV.Visible = True
        Me.colVR_NAZIV.VisibleIndex = 0
        Me.colVR_NAZIV.Width = 246
        '
        'colVR_NAZIV2
        '
        Me.colVR_NAZIV2.Caption = "naziv2"
        Me.colVR_NAZIV2.FieldName = "VR_NAZIV2"
        Me.colVR_NAZIV2.Name = "colVR_NAZIV2"
        Me.colVR_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colVR_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colVR_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepositoryItemLookUpEdit1.AppearanceFocused.Options.UseBackColor = True
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.ImmediatePopup = True
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ShowFooter = False
        Me.RepositoryItemLookUpEdit1.ShowHeader = False
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepositoryItemCalcEdit1.AppearanceFocused.Options.UseBackColor = True
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(393, 82)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(422, 410)
        Me.xTC.TabIndex = 108
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.txtNaziv2)
        Me.xTP1.Controls.Add(Me.ceNP_PROVIZIJA)
        Me.xTP1.Controls.Add(Me.lblNaziv2)
        Me.xTP1.Controls.Add(Me.txtNaziv)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(420, 385)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'txtNaziv2
        '
        Me.txtNaziv2.EditValue = ""
        Me.txtNaziv2.EnterMoveNextControl = True
        Me.txtNaziv2.Location = New System.Drawing.Point(55, 142)
        Me.txtNaziv2.Name = "txtNaziv2"
        Me.txtNaziv2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv2.Properties.MaxLength = 20
        Me.txtNaziv2.Size = New System.Drawing.Size(290, 20)
        Me.txtNaziv2.TabIndex = 4
        '
        'ceNP_PROVIZIJA
        '
        Me.ceNP_PROVIZIJA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceNP_PROVIZIJA.EnterMoveNextControl = True
        Me.ceNP_PROVIZIJA.Location = New System.Drawing.Point(-142, 172)
        Me.ceNP_PROVIZIJA.Name = "ceNP_PROVIZIJA"
        Me.ceNP_PROVIZIJA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNP_PROVIZIJA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNP_PROVIZIJA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNP_PROVIZIJA.Properties.DisplayFormat.FormatString = "N2"
        Me.ceNP_PROVIZIJA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_PROVIZIJA.Properties.EditFormat.FormatString = "N2"
        Me.ceNP_PROVIZIJA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_PROVIZIJA.Size = New System.Drawing.Size(107, 20)
        Me.ceNP_PROVIZIJA.TabIndex = 8
        '
        'lblNaziv2
        '
        Me.lblNaziv2.Location = New System.Drawing.Point(55, 123)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Size = New System.Drawing.Size(42, 13)
        Me.lblNaziv2.TabIndex = 4
        Me.lblNaziv2.Text = "lblNaziv2"
        '
        'txtNaziv
        '
        Me.txtNaziv.EditValue = ""
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(55, 81)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 20
        Me.txtNaziv.Size = New System.Drawing.Size(290, 20)
        Me.txtNaziv.TabIndex = 3
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(55, 62)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 2
        Me.lblNaziv.Text = "lblNaziv"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Suite Ltd."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Nacini placanja"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCVrste
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'CRMTipoviVrste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(545, 432)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GCVrste)
        Me.Controls.Add(Me.GCTipovi)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CRMTipoviVrste"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CRMTipoviVrste"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCTipovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVTipovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNacinPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepIznosUplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVrste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVVrste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNP_PROVIZIJA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCTipovi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVTipovi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepNacinPlacanja As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepIznosUplate As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents GCVrste As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVVrste As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVR_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVR_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtNaziv2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceNP_PROVIZIJA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNaziv2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colVR_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
