Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NaciniPlacanjaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NaciniPlacanjaForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_KONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_PROVIZIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_TIP2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_PROVIZIJAKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNP_MINIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPostavkeZing = New DevExpress.XtraEditors.SimpleButton()
        Me.ceNP_MINIZNOS = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNP_MINIZNOS = New DevExpress.XtraEditors.LabelControl()
        Me.ceNP_POPUSTPOS = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNP_POPUSTPOS = New DevExpress.XtraEditors.LabelControl()
        Me.lbnNP_PROVIZIJAKONTO = New DevExpress.XtraEditors.LabelControl()
        Me.txtNP_PROVIZIJAKONTO = New DevExpress.XtraEditors.TextEdit()
        Me.lblNP_PROVIZIJAKONTO = New DevExpress.XtraEditors.LabelControl()
        Me.cboNP_TIP = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceNP_PROVIZIJA = New DevExpress.XtraEditors.CalcEdit()
        Me.lbnNP_KONTO = New DevExpress.XtraEditors.LabelControl()
        Me.lblNP_PROVIZIJA = New DevExpress.XtraEditors.LabelControl()
        Me.lblNP_TIP = New DevExpress.XtraEditors.LabelControl()
        Me.lblNP_KONTO = New DevExpress.XtraEditors.LabelControl()
        Me.txtNP_NAZIV = New DevExpress.XtraEditors.TextEdit()
        Me.lblNP_NAZIV = New DevExpress.XtraEditors.LabelControl()
        Me.ceNP_Aktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNP_KONTO = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.ceNP_MINIZNOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNP_POPUSTPOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNP_PROVIZIJAKONTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNP_TIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNP_PROVIZIJA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNP_NAZIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNP_Aktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNP_KONTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 2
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
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 4
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 92)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 6
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 15
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 25
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 477)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 24
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 23
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 22
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 21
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
        Me.GControl.TabIndex = 26
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNP_ID, Me.colNP_NAZIV, Me.colNP_KONTO, Me.colNP_PROVIZIJA, Me.colNP_TIP, Me.colNP_TIP2, Me.colNP_PROVIZIJAKONTO, Me.colNP_Aktivno, Me.coldatum_vrijeme, Me.colNP_POPUSTPOS, Me.colNP_MINIZNOS})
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
        'colNP_ID
        '
        Me.colNP_ID.Caption = "ID"
        Me.colNP_ID.FieldName = "NP_ID"
        Me.colNP_ID.Name = "colNP_ID"
        Me.colNP_ID.OptionsColumn.AllowEdit = False
        Me.colNP_ID.OptionsColumn.AllowFocus = False
        Me.colNP_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colNP_NAZIV
        '
        Me.colNP_NAZIV.FieldName = "NP_NAZIV"
        Me.colNP_NAZIV.Name = "colNP_NAZIV"
        Me.colNP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colNP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colNP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNP_NAZIV.Visible = True
        Me.colNP_NAZIV.VisibleIndex = 0
        '
        'colNP_KONTO
        '
        Me.colNP_KONTO.FieldName = "NP_KONTO"
        Me.colNP_KONTO.Name = "colNP_KONTO"
        Me.colNP_KONTO.OptionsColumn.AllowEdit = False
        Me.colNP_KONTO.OptionsColumn.AllowFocus = False
        Me.colNP_KONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNP_KONTO.Visible = True
        Me.colNP_KONTO.VisibleIndex = 1
        '
        'colNP_PROVIZIJA
        '
        Me.colNP_PROVIZIJA.DisplayFormat.FormatString = "n2"
        Me.colNP_PROVIZIJA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNP_PROVIZIJA.FieldName = "NP_PROVIZIJA"
        Me.colNP_PROVIZIJA.Name = "colNP_PROVIZIJA"
        Me.colNP_PROVIZIJA.OptionsColumn.AllowEdit = False
        Me.colNP_PROVIZIJA.OptionsColumn.AllowFocus = False
        Me.colNP_PROVIZIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNP_PROVIZIJA.Visible = True
        Me.colNP_PROVIZIJA.VisibleIndex = 2
        '
        'colNP_TIP
        '
        Me.colNP_TIP.FieldName = "NP_TIP"
        Me.colNP_TIP.Name = "colNP_TIP"
        Me.colNP_TIP.OptionsColumn.AllowEdit = False
        Me.colNP_TIP.OptionsColumn.AllowFocus = False
        Me.colNP_TIP.OptionsColumn.ShowInCustomizationForm = False
        Me.colNP_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colNP_TIP2
        '
        Me.colNP_TIP2.Caption = "TIP"
        Me.colNP_TIP2.FieldName = "NP_TIP2"
        Me.colNP_TIP2.Name = "colNP_TIP2"
        Me.colNP_TIP2.OptionsColumn.AllowEdit = False
        Me.colNP_TIP2.OptionsColumn.AllowFocus = False
        Me.colNP_TIP2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNP_TIP2.Visible = True
        Me.colNP_TIP2.VisibleIndex = 3
        '
        'colNP_PROVIZIJAKONTO
        '
        Me.colNP_PROVIZIJAKONTO.FieldName = "NP_PROVIZIJAKONTO"
        Me.colNP_PROVIZIJAKONTO.Name = "colNP_PROVIZIJAKONTO"
        Me.colNP_PROVIZIJAKONTO.OptionsColumn.AllowEdit = False
        Me.colNP_PROVIZIJAKONTO.OptionsColumn.AllowFocus = False
        Me.colNP_PROVIZIJAKONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNP_PROVIZIJAKONTO.Visible = True
        Me.colNP_PROVIZIJAKONTO.VisibleIndex = 4
        '
        'colNP_Aktivno
        '
        Me.colNP_Aktivno.FieldName = "NP_AKTIVNO"
        Me.colNP_Aktivno.Name = "colNP_Aktivno"
        Me.colNP_Aktivno.OptionsColumn.AllowEdit = False
        Me.colNP_Aktivno.OptionsColumn.AllowFocus = False
        Me.colNP_Aktivno.OptionsColumn.ShowInCustomizationForm = False
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "NP_DATUM_VRIJEME"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        '
        'colNP_POPUSTPOS
        '
        Me.colNP_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colNP_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNP_POPUSTPOS.FieldName = "NP_POPUSTPOS"
        Me.colNP_POPUSTPOS.Name = "colNP_POPUSTPOS"
        Me.colNP_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colNP_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colNP_POPUSTPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colNP_MINIZNOS
        '
        Me.colNP_MINIZNOS.DisplayFormat.FormatString = "n2"
        Me.colNP_MINIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNP_MINIZNOS.FieldName = "NP_MINIZNOS"
        Me.colNP_MINIZNOS.Name = "colNP_MINIZNOS"
        Me.colNP_MINIZNOS.OptionsColumn.AllowEdit = False
        Me.colNP_MINIZNOS.OptionsColumn.AllowFocus = False
        Me.colNP_MINIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Nacini placanja"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 50)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(708, 174)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 27
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.btnPostavkeZing)
        Me.xTP1.Controls.Add(Me.ceNP_MINIZNOS)
        Me.xTP1.Controls.Add(Me.lblNP_MINIZNOS)
        Me.xTP1.Controls.Add(Me.ceNP_POPUSTPOS)
        Me.xTP1.Controls.Add(Me.lblNP_POPUSTPOS)
        Me.xTP1.Controls.Add(Me.lbnNP_PROVIZIJAKONTO)
        Me.xTP1.Controls.Add(Me.txtNP_PROVIZIJAKONTO)
        Me.xTP1.Controls.Add(Me.lblNP_PROVIZIJAKONTO)
        Me.xTP1.Controls.Add(Me.cboNP_TIP)
        Me.xTP1.Controls.Add(Me.ceNP_PROVIZIJA)
        Me.xTP1.Controls.Add(Me.lbnNP_KONTO)
        Me.xTP1.Controls.Add(Me.lblNP_PROVIZIJA)
        Me.xTP1.Controls.Add(Me.lblNP_TIP)
        Me.xTP1.Controls.Add(Me.lblNP_KONTO)
        Me.xTP1.Controls.Add(Me.txtNP_NAZIV)
        Me.xTP1.Controls.Add(Me.lblNP_NAZIV)
        Me.xTP1.Controls.Add(Me.ceNP_Aktivno)
        Me.xTP1.Controls.Add(Me.txtNP_KONTO)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'btnPostavkeZing
        '
        Me.btnPostavkeZing.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPostavkeZing.Appearance.Options.UseTextOptions = True
        Me.btnPostavkeZing.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPostavkeZing.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPostavkeZing.Location = New System.Drawing.Point(391, 272)
        Me.btnPostavkeZing.Name = "btnPostavkeZing"
        Me.btnPostavkeZing.Size = New System.Drawing.Size(118, 26)
        Me.btnPostavkeZing.TabIndex = 26
        Me.btnPostavkeZing.Text = "Postavke &OPA"
        Me.btnPostavkeZing.Visible = False
        '
        'ceNP_MINIZNOS
        '
        Me.ceNP_MINIZNOS.EnterMoveNextControl = True
        Me.ceNP_MINIZNOS.Location = New System.Drawing.Point(68, 278)
        Me.ceNP_MINIZNOS.Name = "ceNP_MINIZNOS"
        Me.ceNP_MINIZNOS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNP_MINIZNOS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNP_MINIZNOS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNP_MINIZNOS.Properties.DisplayFormat.FormatString = "N2"
        Me.ceNP_MINIZNOS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_MINIZNOS.Properties.EditFormat.FormatString = "N2"
        Me.ceNP_MINIZNOS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_MINIZNOS.Size = New System.Drawing.Size(136, 20)
        Me.ceNP_MINIZNOS.TabIndex = 17
        '
        'lblNP_MINIZNOS
        '
        Me.lblNP_MINIZNOS.Location = New System.Drawing.Point(69, 259)
        Me.lblNP_MINIZNOS.Name = "lblNP_MINIZNOS"
        Me.lblNP_MINIZNOS.Size = New System.Drawing.Size(79, 13)
        Me.lblNP_MINIZNOS.TabIndex = 16
        Me.lblNP_MINIZNOS.Text = "lblNP_MINIZNOS"
        '
        'ceNP_POPUSTPOS
        '
        Me.ceNP_POPUSTPOS.EnterMoveNextControl = True
        Me.ceNP_POPUSTPOS.Location = New System.Drawing.Point(68, 223)
        Me.ceNP_POPUSTPOS.Name = "ceNP_POPUSTPOS"
        Me.ceNP_POPUSTPOS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNP_POPUSTPOS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNP_POPUSTPOS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNP_POPUSTPOS.Properties.DisplayFormat.FormatString = "N2"
        Me.ceNP_POPUSTPOS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_POPUSTPOS.Properties.EditFormat.FormatString = "N2"
        Me.ceNP_POPUSTPOS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_POPUSTPOS.Size = New System.Drawing.Size(136, 20)
        Me.ceNP_POPUSTPOS.TabIndex = 15
        '
        'lblNP_POPUSTPOS
        '
        Me.lblNP_POPUSTPOS.Location = New System.Drawing.Point(69, 204)
        Me.lblNP_POPUSTPOS.Name = "lblNP_POPUSTPOS"
        Me.lblNP_POPUSTPOS.Size = New System.Drawing.Size(88, 13)
        Me.lblNP_POPUSTPOS.TabIndex = 14
        Me.lblNP_POPUSTPOS.Text = "lblNP_POPUSTPOS"
        '
        'lbnNP_PROVIZIJAKONTO
        '
        Me.lbnNP_PROVIZIJAKONTO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNP_PROVIZIJAKONTO.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnNP_PROVIZIJAKONTO.Location = New System.Drawing.Point(383, 394)
        Me.lbnNP_PROVIZIJAKONTO.Name = "lbnNP_PROVIZIJAKONTO"
        Me.lbnNP_PROVIZIJAKONTO.Size = New System.Drawing.Size(252, 14)
        Me.lbnNP_PROVIZIJAKONTO.TabIndex = 11
        Me.lbnNP_PROVIZIJAKONTO.Text = "lbnNP_PROVIZIJAKONTO ne vidi se"
        '
        'txtNP_PROVIZIJAKONTO
        '
        Me.txtNP_PROVIZIJAKONTO.EditValue = ""
        Me.txtNP_PROVIZIJAKONTO.EnterMoveNextControl = True
        Me.txtNP_PROVIZIJAKONTO.Location = New System.Drawing.Point(241, 392)
        Me.txtNP_PROVIZIJAKONTO.Name = "txtNP_PROVIZIJAKONTO"
        Me.txtNP_PROVIZIJAKONTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNP_PROVIZIJAKONTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNP_PROVIZIJAKONTO.Properties.MaxLength = 10
        Me.txtNP_PROVIZIJAKONTO.Size = New System.Drawing.Size(136, 20)
        Me.txtNP_PROVIZIJAKONTO.TabIndex = 10
        '
        'lblNP_PROVIZIJAKONTO
        '
        Me.lblNP_PROVIZIJAKONTO.Location = New System.Drawing.Point(242, 373)
        Me.lblNP_PROVIZIJAKONTO.Name = "lblNP_PROVIZIJAKONTO"
        Me.lblNP_PROVIZIJAKONTO.Size = New System.Drawing.Size(165, 13)
        Me.lblNP_PROVIZIJAKONTO.TabIndex = 9
        Me.lblNP_PROVIZIJAKONTO.Text = "lblNP_PROVIZIJAKONTO ne vidi se"
        '
        'cboNP_TIP
        '
        Me.cboNP_TIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboNP_TIP.EnterMoveNextControl = True
        Me.cboNP_TIP.Location = New System.Drawing.Point(68, 165)
        Me.cboNP_TIP.Name = "cboNP_TIP"
        Me.cboNP_TIP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboNP_TIP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboNP_TIP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboNP_TIP.Properties.DropDownRows = 5
        Me.cboNP_TIP.Properties.ImmediatePopup = True
        Me.cboNP_TIP.Properties.NullText = ""
        Me.cboNP_TIP.Properties.ShowFooter = False
        Me.cboNP_TIP.Properties.ShowHeader = False
        Me.cboNP_TIP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboNP_TIP.Size = New System.Drawing.Size(283, 20)
        Me.cboNP_TIP.TabIndex = 13
        '
        'ceNP_PROVIZIJA
        '
        Me.ceNP_PROVIZIJA.EnterMoveNextControl = True
        Me.ceNP_PROVIZIJA.Location = New System.Drawing.Point(241, 338)
        Me.ceNP_PROVIZIJA.Name = "ceNP_PROVIZIJA"
        Me.ceNP_PROVIZIJA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNP_PROVIZIJA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNP_PROVIZIJA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNP_PROVIZIJA.Properties.DisplayFormat.FormatString = "N2"
        Me.ceNP_PROVIZIJA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_PROVIZIJA.Properties.EditFormat.FormatString = "N2"
        Me.ceNP_PROVIZIJA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ceNP_PROVIZIJA.Size = New System.Drawing.Size(136, 20)
        Me.ceNP_PROVIZIJA.TabIndex = 8
        '
        'lbnNP_KONTO
        '
        Me.lbnNP_KONTO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNP_KONTO.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnNP_KONTO.Location = New System.Drawing.Point(210, 106)
        Me.lbnNP_KONTO.Name = "lbnNP_KONTO"
        Me.lbnNP_KONTO.Size = New System.Drawing.Size(252, 14)
        Me.lbnNP_KONTO.TabIndex = 6
        Me.lbnNP_KONTO.Text = "lbnNP_KONTO"
        '
        'lblNP_PROVIZIJA
        '
        Me.lblNP_PROVIZIJA.Location = New System.Drawing.Point(242, 319)
        Me.lblNP_PROVIZIJA.Name = "lblNP_PROVIZIJA"
        Me.lblNP_PROVIZIJA.Size = New System.Drawing.Size(130, 13)
        Me.lblNP_PROVIZIJA.TabIndex = 7
        Me.lblNP_PROVIZIJA.Text = "lblNP_PROVIZIJA_nevidi se"
        '
        'lblNP_TIP
        '
        Me.lblNP_TIP.Location = New System.Drawing.Point(69, 146)
        Me.lblNP_TIP.Name = "lblNP_TIP"
        Me.lblNP_TIP.Size = New System.Drawing.Size(45, 13)
        Me.lblNP_TIP.TabIndex = 12
        Me.lblNP_TIP.Text = "lblNP_TIP"
        '
        'lblNP_KONTO
        '
        Me.lblNP_KONTO.Location = New System.Drawing.Point(69, 85)
        Me.lblNP_KONTO.Name = "lblNP_KONTO"
        Me.lblNP_KONTO.Size = New System.Drawing.Size(64, 13)
        Me.lblNP_KONTO.TabIndex = 4
        Me.lblNP_KONTO.Text = "lblNP_KONTO"
        '
        'txtNP_NAZIV
        '
        Me.txtNP_NAZIV.EditValue = ""
        Me.txtNP_NAZIV.EnterMoveNextControl = True
        Me.txtNP_NAZIV.Location = New System.Drawing.Point(68, 49)
        Me.txtNP_NAZIV.Name = "txtNP_NAZIV"
        Me.txtNP_NAZIV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNP_NAZIV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNP_NAZIV.Properties.MaxLength = 50
        Me.txtNP_NAZIV.Size = New System.Drawing.Size(441, 20)
        Me.txtNP_NAZIV.TabIndex = 3
        '
        'lblNP_NAZIV
        '
        Me.lblNP_NAZIV.Location = New System.Drawing.Point(68, 30)
        Me.lblNP_NAZIV.Name = "lblNP_NAZIV"
        Me.lblNP_NAZIV.Size = New System.Drawing.Size(59, 13)
        Me.lblNP_NAZIV.TabIndex = 2
        Me.lblNP_NAZIV.Text = "lblNP_NAZIV"
        '
        'ceNP_Aktivno
        '
        Me.ceNP_Aktivno.EnterMoveNextControl = True
        Me.ceNP_Aktivno.Location = New System.Drawing.Point(68, 325)
        Me.ceNP_Aktivno.Name = "ceNP_Aktivno"
        Me.ceNP_Aktivno.Properties.Caption = "ceNP_Aktivno"
        Me.ceNP_Aktivno.Size = New System.Drawing.Size(160, 20)
        Me.ceNP_Aktivno.TabIndex = 18
        '
        'txtNP_KONTO
        '
        Me.txtNP_KONTO.EditValue = ""
        Me.txtNP_KONTO.EnterMoveNextControl = True
        Me.txtNP_KONTO.Location = New System.Drawing.Point(68, 104)
        Me.txtNP_KONTO.Name = "txtNP_KONTO"
        Me.txtNP_KONTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNP_KONTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNP_KONTO.Properties.MaxLength = 10
        Me.txtNP_KONTO.Size = New System.Drawing.Size(136, 20)
        Me.txtNP_KONTO.TabIndex = 5
        '
        'NaciniPlacanjaForm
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
        Me.IconOptions.Icon = CType(resources.GetObject("NaciniPlacanjaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(720, 520)
        Me.Name = "NaciniPlacanjaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NaciniPlacanjaForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.ceNP_MINIZNOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNP_POPUSTPOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNP_PROVIZIJAKONTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNP_TIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNP_PROVIZIJA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNP_NAZIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNP_Aktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNP_KONTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_KONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colNP_PROVIZIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lbnNP_KONTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNP_PROVIZIJA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNP_TIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNP_KONTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNP_NAZIV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNP_NAZIV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNP_Aktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtNP_KONTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboNP_TIP As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ceNP_PROVIZIJA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents colNP_TIP2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_PROVIZIJAKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbnNP_PROVIZIJAKONTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNP_PROVIZIJAKONTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNP_PROVIZIJAKONTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNP_MINIZNOS As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNP_MINIZNOS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNP_POPUSTPOS As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNP_POPUSTPOS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colNP_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_MINIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPostavkeZing As DevExpress.XtraEditors.SimpleButton
End Class
