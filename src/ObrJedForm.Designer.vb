Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ObrJedForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ObrJedForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOJ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_GRADID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_ADRESA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_JIB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_GLAVNARS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_RACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDodajPartnerima = New DevExpress.XtraEditors.SimpleButton()
        Me.txtOJ_RACUN = New DevExpress.XtraEditors.TextEdit()
        Me.lblOJ_RACUN = New DevExpress.XtraEditors.LabelControl()
        Me.ceGlavnaRS = New DevExpress.XtraEditors.CheckEdit()
        Me.txtOJ_JIB = New DevExpress.XtraEditors.TextEdit()
        Me.lblOJ_JIB = New DevExpress.XtraEditors.LabelControl()
        Me.txtOJ_ADRESA = New DevExpress.XtraEditors.TextEdit()
        Me.lblOJ_ADRESA = New DevExpress.XtraEditors.LabelControl()
        Me.lblOJ_GRADID = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpGrad = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.txtOJ_NAZIV = New DevExpress.XtraEditors.TextEdit()
        Me.lblOJ_NAZIV = New DevExpress.XtraEditors.LabelControl()
        Me.txtOJ_ID = New DevExpress.XtraEditors.TextEdit()
        Me.lblOJ_ID = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtOJ_RACUN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGlavnaRS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOJ_JIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOJ_ADRESA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOJ_NAZIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOJ_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Margin = New System.Windows.Forms.Padding(2)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(8, 7, 89, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 12)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 92)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2)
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
        Me.cboOpcije.Size = New System.Drawing.Size(17, 18)
        Me.cboOpcije.TabIndex = 6
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 363)
        Me.btnNovi.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 1
        Me.btnNovi.Text = "Novi"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 401)
        Me.btnIzmjeni.Margin = New System.Windows.Forms.Padding(2)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 2
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(676, 439)
        Me.btnBrisi.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 3
        Me.btnBrisi.Text = "Briši"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 477)
        Me.btnPrintaj.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 4
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 517)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(2)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GControl.Location = New System.Drawing.Point(12, 95)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(652, 454)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOJ_ID, Me.colOJ_NAZIV, Me.colOJ_Aktivno, Me.coldatum_vrijeme, Me.colOJ_GRADID, Me.colG_GRADIME, Me.colOJ_ADRESA, Me.colOJ_JIB, Me.colOJ_GLAVNARS, Me.colOJ_RACUN, Me.colOJ_PLUKASE})
        Me.GView.DetailHeight = 267
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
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
        'colOJ_ID
        '
        Me.colOJ_ID.FieldName = "OJ_ID"
        Me.colOJ_ID.MinWidth = 15
        Me.colOJ_ID.Name = "colOJ_ID"
        Me.colOJ_ID.OptionsColumn.AllowEdit = False
        Me.colOJ_ID.OptionsColumn.AllowFocus = False
        Me.colOJ_ID.OptionsColumn.FixedWidth = True
        Me.colOJ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_ID.Visible = True
        Me.colOJ_ID.VisibleIndex = 0
        Me.colOJ_ID.Width = 68
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.MinWidth = 15
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_NAZIV.Visible = True
        Me.colOJ_NAZIV.VisibleIndex = 1
        Me.colOJ_NAZIV.Width = 261
        '
        'colOJ_Aktivno
        '
        Me.colOJ_Aktivno.FieldName = "OJ_AKTIVNO"
        Me.colOJ_Aktivno.MinWidth = 15
        Me.colOJ_Aktivno.Name = "colOJ_Aktivno"
        Me.colOJ_Aktivno.OptionsColumn.AllowEdit = False
        Me.colOJ_Aktivno.OptionsColumn.AllowFocus = False
        Me.colOJ_Aktivno.OptionsColumn.FixedWidth = True
        Me.colOJ_Aktivno.Visible = True
        Me.colOJ_Aktivno.VisibleIndex = 3
        Me.colOJ_Aktivno.Width = 38
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "OJ_DATUM_VRIJEME"
        Me.coldatum_vrijeme.MinWidth = 15
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.FixedWidth = True
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        Me.coldatum_vrijeme.Width = 57
        '
        'colOJ_GRADID
        '
        Me.colOJ_GRADID.FieldName = "OJ_GRADID"
        Me.colOJ_GRADID.MinWidth = 15
        Me.colOJ_GRADID.Name = "colOJ_GRADID"
        Me.colOJ_GRADID.OptionsColumn.AllowEdit = False
        Me.colOJ_GRADID.OptionsColumn.AllowFocus = False
        Me.colOJ_GRADID.OptionsColumn.ShowInCustomizationForm = False
        Me.colOJ_GRADID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_GRADID.Width = 57
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.MinWidth = 15
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colG_GRADIME.Visible = True
        Me.colG_GRADIME.VisibleIndex = 2
        Me.colG_GRADIME.Width = 57
        '
        'colOJ_ADRESA
        '
        Me.colOJ_ADRESA.FieldName = "OJ_ADRESA"
        Me.colOJ_ADRESA.MinWidth = 15
        Me.colOJ_ADRESA.Name = "colOJ_ADRESA"
        Me.colOJ_ADRESA.OptionsColumn.AllowEdit = False
        Me.colOJ_ADRESA.OptionsColumn.AllowFocus = False
        Me.colOJ_ADRESA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_ADRESA.Width = 57
        '
        'colOJ_JIB
        '
        Me.colOJ_JIB.FieldName = "OJ_JIB"
        Me.colOJ_JIB.MinWidth = 15
        Me.colOJ_JIB.Name = "colOJ_JIB"
        Me.colOJ_JIB.OptionsColumn.AllowEdit = False
        Me.colOJ_JIB.OptionsColumn.AllowFocus = False
        Me.colOJ_JIB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_JIB.Width = 57
        '
        'colOJ_GLAVNARS
        '
        Me.colOJ_GLAVNARS.FieldName = "OJ_GLAVNARS"
        Me.colOJ_GLAVNARS.MinWidth = 15
        Me.colOJ_GLAVNARS.Name = "colOJ_GLAVNARS"
        Me.colOJ_GLAVNARS.OptionsColumn.AllowEdit = False
        Me.colOJ_GLAVNARS.OptionsColumn.AllowFocus = False
        Me.colOJ_GLAVNARS.Width = 57
        '
        'colOJ_RACUN
        '
        Me.colOJ_RACUN.FieldName = "OJ_RACUN"
        Me.colOJ_RACUN.MinWidth = 15
        Me.colOJ_RACUN.Name = "colOJ_RACUN"
        Me.colOJ_RACUN.OptionsColumn.AllowEdit = False
        Me.colOJ_RACUN.OptionsColumn.AllowFocus = False
        Me.colOJ_RACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_RACUN.Width = 57
        '
        'colOJ_PLUKASE
        '
        Me.colOJ_PLUKASE.Caption = "PLU"
        Me.colOJ_PLUKASE.FieldName = "OJ_PLUKASE"
        Me.colOJ_PLUKASE.MinWidth = 15
        Me.colOJ_PLUKASE.Name = "colOJ_PLUKASE"
        Me.colOJ_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colOJ_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colOJ_PLUKASE.Width = 57
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(56, 80)
        Me.xTC.Margin = New System.Windows.Forms.Padding(2)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(652, 454)
        Me.xTC.TabIndex = 0
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.btnDodajPartnerima)
        Me.xTP1.Controls.Add(Me.txtOJ_RACUN)
        Me.xTP1.Controls.Add(Me.lblOJ_RACUN)
        Me.xTP1.Controls.Add(Me.ceGlavnaRS)
        Me.xTP1.Controls.Add(Me.txtOJ_JIB)
        Me.xTP1.Controls.Add(Me.lblOJ_JIB)
        Me.xTP1.Controls.Add(Me.txtOJ_ADRESA)
        Me.xTP1.Controls.Add(Me.lblOJ_ADRESA)
        Me.xTP1.Controls.Add(Me.lblOJ_GRADID)
        Me.xTP1.Controls.Add(Me.LookUpGrad)
        Me.xTP1.Controls.Add(Me.ceAktivno)
        Me.xTP1.Controls.Add(Me.txtOJ_NAZIV)
        Me.xTP1.Controls.Add(Me.lblOJ_NAZIV)
        Me.xTP1.Controls.Add(Me.txtOJ_ID)
        Me.xTP1.Controls.Add(Me.lblOJ_ID)
        Me.xTP1.Margin = New System.Windows.Forms.Padding(2)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(650, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'btnDodajPartnerima
        '
        Me.btnDodajPartnerima.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDodajPartnerima.Location = New System.Drawing.Point(459, 342)
        Me.btnDodajPartnerima.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDodajPartnerima.Name = "btnDodajPartnerima"
        Me.btnDodajPartnerima.Size = New System.Drawing.Size(113, 32)
        Me.btnDodajPartnerima.TabIndex = 13
        Me.btnDodajPartnerima.Text = "btnDodajPartnerima"
        Me.btnDodajPartnerima.Visible = False
        '
        'txtOJ_RACUN
        '
        Me.txtOJ_RACUN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOJ_RACUN.EditValue = ""
        Me.txtOJ_RACUN.EnterMoveNextControl = True
        Me.txtOJ_RACUN.Location = New System.Drawing.Point(66, 239)
        Me.txtOJ_RACUN.Margin = New System.Windows.Forms.Padding(2)
        Me.txtOJ_RACUN.Name = "txtOJ_RACUN"
        Me.txtOJ_RACUN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOJ_RACUN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOJ_RACUN.Properties.MaxLength = 16
        Me.txtOJ_RACUN.Size = New System.Drawing.Size(506, 20)
        Me.txtOJ_RACUN.TabIndex = 8
        '
        'lblOJ_RACUN
        '
        Me.lblOJ_RACUN.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOJ_RACUN.Appearance.Options.UseFont = True
        Me.lblOJ_RACUN.Location = New System.Drawing.Point(66, 222)
        Me.lblOJ_RACUN.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOJ_RACUN.Name = "lblOJ_RACUN"
        Me.lblOJ_RACUN.Size = New System.Drawing.Size(64, 13)
        Me.lblOJ_RACUN.TabIndex = 7
        Me.lblOJ_RACUN.Text = "lblOJ_RACUN"
        '
        'ceGlavnaRS
        '
        Me.ceGlavnaRS.EnterMoveNextControl = True
        Me.ceGlavnaRS.Location = New System.Drawing.Point(66, 330)
        Me.ceGlavnaRS.Margin = New System.Windows.Forms.Padding(2)
        Me.ceGlavnaRS.Name = "ceGlavnaRS"
        Me.ceGlavnaRS.Properties.Caption = "ceGlavnaRS"
        Me.ceGlavnaRS.Size = New System.Drawing.Size(233, 20)
        Me.ceGlavnaRS.TabIndex = 11
        '
        'txtOJ_JIB
        '
        Me.txtOJ_JIB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOJ_JIB.EditValue = ""
        Me.txtOJ_JIB.EnterMoveNextControl = True
        Me.txtOJ_JIB.Location = New System.Drawing.Point(66, 190)
        Me.txtOJ_JIB.Margin = New System.Windows.Forms.Padding(2)
        Me.txtOJ_JIB.Name = "txtOJ_JIB"
        Me.txtOJ_JIB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOJ_JIB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOJ_JIB.Properties.MaxLength = 13
        Me.txtOJ_JIB.Size = New System.Drawing.Size(506, 20)
        Me.txtOJ_JIB.TabIndex = 6
        '
        'lblOJ_JIB
        '
        Me.lblOJ_JIB.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOJ_JIB.Appearance.Options.UseFont = True
        Me.lblOJ_JIB.Location = New System.Drawing.Point(66, 173)
        Me.lblOJ_JIB.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOJ_JIB.Name = "lblOJ_JIB"
        Me.lblOJ_JIB.Size = New System.Drawing.Size(44, 13)
        Me.lblOJ_JIB.TabIndex = 5
        Me.lblOJ_JIB.Text = "lblOJ_JIB"
        '
        'txtOJ_ADRESA
        '
        Me.txtOJ_ADRESA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOJ_ADRESA.EditValue = ""
        Me.txtOJ_ADRESA.EnterMoveNextControl = True
        Me.txtOJ_ADRESA.Location = New System.Drawing.Point(66, 140)
        Me.txtOJ_ADRESA.Margin = New System.Windows.Forms.Padding(2)
        Me.txtOJ_ADRESA.Name = "txtOJ_ADRESA"
        Me.txtOJ_ADRESA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOJ_ADRESA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOJ_ADRESA.Properties.MaxLength = 50
        Me.txtOJ_ADRESA.Size = New System.Drawing.Size(506, 20)
        Me.txtOJ_ADRESA.TabIndex = 4
        '
        'lblOJ_ADRESA
        '
        Me.lblOJ_ADRESA.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOJ_ADRESA.Appearance.Options.UseFont = True
        Me.lblOJ_ADRESA.Location = New System.Drawing.Point(66, 123)
        Me.lblOJ_ADRESA.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOJ_ADRESA.Name = "lblOJ_ADRESA"
        Me.lblOJ_ADRESA.Size = New System.Drawing.Size(69, 13)
        Me.lblOJ_ADRESA.TabIndex = 3
        Me.lblOJ_ADRESA.Text = "lblOJ_ADRESA"
        '
        'lblOJ_GRADID
        '
        Me.lblOJ_GRADID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOJ_GRADID.Appearance.Options.UseFont = True
        Me.lblOJ_GRADID.Location = New System.Drawing.Point(66, 274)
        Me.lblOJ_GRADID.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOJ_GRADID.Name = "lblOJ_GRADID"
        Me.lblOJ_GRADID.Size = New System.Drawing.Size(68, 13)
        Me.lblOJ_GRADID.TabIndex = 9
        Me.lblOJ_GRADID.Text = "lblOJ_GRADID"
        '
        'LookUpGrad
        '
        Me.LookUpGrad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpGrad.EnterMoveNextControl = True
        Me.LookUpGrad.Location = New System.Drawing.Point(66, 291)
        Me.LookUpGrad.Margin = New System.Windows.Forms.Padding(2)
        Me.LookUpGrad.Name = "LookUpGrad"
        Me.LookUpGrad.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrad.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrad.Properties.ImmediatePopup = True
        Me.LookUpGrad.Properties.NullText = ""
        Me.LookUpGrad.Properties.ShowFooter = False
        Me.LookUpGrad.Properties.ShowHeader = False
        Me.LookUpGrad.Size = New System.Drawing.Size(506, 20)
        Me.LookUpGrad.TabIndex = 10
        '
        'ceAktivno
        '
        Me.ceAktivno.EnterMoveNextControl = True
        Me.ceAktivno.Location = New System.Drawing.Point(66, 354)
        Me.ceAktivno.Margin = New System.Windows.Forms.Padding(2)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(233, 20)
        Me.ceAktivno.TabIndex = 12
        '
        'txtOJ_NAZIV
        '
        Me.txtOJ_NAZIV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOJ_NAZIV.EditValue = ""
        Me.txtOJ_NAZIV.EnterMoveNextControl = True
        Me.txtOJ_NAZIV.Location = New System.Drawing.Point(66, 92)
        Me.txtOJ_NAZIV.Margin = New System.Windows.Forms.Padding(2)
        Me.txtOJ_NAZIV.Name = "txtOJ_NAZIV"
        Me.txtOJ_NAZIV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOJ_NAZIV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOJ_NAZIV.Properties.MaxLength = 100
        Me.txtOJ_NAZIV.Size = New System.Drawing.Size(506, 20)
        Me.txtOJ_NAZIV.TabIndex = 2
        '
        'lblOJ_NAZIV
        '
        Me.lblOJ_NAZIV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOJ_NAZIV.Appearance.Options.UseFont = True
        Me.lblOJ_NAZIV.Location = New System.Drawing.Point(66, 75)
        Me.lblOJ_NAZIV.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOJ_NAZIV.Name = "lblOJ_NAZIV"
        Me.lblOJ_NAZIV.Size = New System.Drawing.Size(59, 13)
        Me.lblOJ_NAZIV.TabIndex = 2
        Me.lblOJ_NAZIV.Text = "lblOJ_NAZIV"
        '
        'txtOJ_ID
        '
        Me.txtOJ_ID.EditValue = ""
        Me.txtOJ_ID.EnterMoveNextControl = True
        Me.txtOJ_ID.Location = New System.Drawing.Point(66, 40)
        Me.txtOJ_ID.Margin = New System.Windows.Forms.Padding(2)
        Me.txtOJ_ID.Name = "txtOJ_ID"
        Me.txtOJ_ID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOJ_ID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOJ_ID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtOJ_ID.Properties.MaxLength = 6
        Me.txtOJ_ID.Size = New System.Drawing.Size(59, 20)
        Me.txtOJ_ID.TabIndex = 1
        '
        'lblOJ_ID
        '
        Me.lblOJ_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOJ_ID.Appearance.Options.UseFont = True
        Me.lblOJ_ID.Location = New System.Drawing.Point(66, 23)
        Me.lblOJ_ID.Margin = New System.Windows.Forms.Padding(2)
        Me.lblOJ_ID.Name = "lblOJ_ID"
        Me.lblOJ_ID.Size = New System.Drawing.Size(40, 13)
        Me.lblOJ_ID.TabIndex = 0
        Me.lblOJ_ID.Text = "lblOJ_ID"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Obracunske jedinice"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Obracunske jedinice"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Obracunske jedinice"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Obracunske jedinice"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Obracunske jedinice"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 50)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'ObrJedForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("ObrJedForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 515)
        Me.Name = "ObrJedForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObrJedForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtOJ_RACUN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGlavnaRS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOJ_JIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOJ_ADRESA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpGrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOJ_NAZIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOJ_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOJ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtOJ_NAZIV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOJ_NAZIV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOJ_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOJ_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents LookUpGrad As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblOJ_GRADID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colOJ_GRADID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_ADRESA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_JIB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtOJ_JIB As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOJ_JIB As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOJ_ADRESA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOJ_ADRESA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colOJ_GLAVNARS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceGlavnaRS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colOJ_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtOJ_RACUN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOJ_RACUN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDodajPartnerima As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colOJ_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
End Class
