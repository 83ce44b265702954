<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SitniForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SitniForm))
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
        Me.colSI_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSI_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSI_KOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSI_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSI_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtSI_NAPOMENA = New DevExpress.XtraEditors.TextEdit()
        Me.lblSI_NAPOMENA = New DevExpress.XtraEditors.LabelControl()
        Me.lblSI_KOL = New DevExpress.XtraEditors.LabelControl()
        Me.txtSI_SIFRA = New DevExpress.XtraEditors.TextEdit()
        Me.ceSI_Aktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.txtSI_NAZIV = New DevExpress.XtraEditors.TextEdit()
        Me.lblSI_NAZIV = New DevExpress.XtraEditors.LabelControl()
        Me.lblSI_SIFRA = New DevExpress.XtraEditors.LabelControl()
        Me.ceSI_KOL = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtSI_NAPOMENA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSI_SIFRA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSI_Aktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSI_NAZIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSI_KOL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 9, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 74)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 11)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 59)
        Me.PictureEdit1.TabIndex = 4
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 85)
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
        Me.cboOpcije.TabIndex = 19
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 378)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 30)
        Me.btnNovi.TabIndex = 14
        Me.btnNovi.Text = "Novi"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 413)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 30)
        Me.btnIzmjeni.TabIndex = 15
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 448)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 30)
        Me.btnBrisi.TabIndex = 16
        Me.btnBrisi.Text = "Briši"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 483)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 30)
        Me.btnPrintaj.TabIndex = 17
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 520)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 30)
        Me.btnIzlaz.TabIndex = 18
        Me.btnIzlaz.Text = "Izlaz"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 87)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 425)
        Me.GControl.TabIndex = 20
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSI_SIFRA, Me.colSI_NAZIV, Me.colSI_KOL, Me.colSI_Aktivno, Me.coldatum_vrijeme, Me.colSI_NAPOMENA})
        Me.GView.DetailHeight = 323
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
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
        'colSI_SIFRA
        '
        Me.colSI_SIFRA.FieldName = "SI_SIFRA"
        Me.colSI_SIFRA.Name = "colSI_SIFRA"
        Me.colSI_SIFRA.OptionsColumn.AllowEdit = False
        Me.colSI_SIFRA.OptionsColumn.AllowFocus = False
        Me.colSI_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSI_SIFRA.Visible = True
        Me.colSI_SIFRA.VisibleIndex = 0
        '
        'colSI_NAZIV
        '
        Me.colSI_NAZIV.FieldName = "SI_NAZIV"
        Me.colSI_NAZIV.Name = "colSI_NAZIV"
        Me.colSI_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSI_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSI_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSI_NAZIV.Visible = True
        Me.colSI_NAZIV.VisibleIndex = 1
        '
        'colSI_KOL
        '
        Me.colSI_KOL.DisplayFormat.FormatString = "n2"
        Me.colSI_KOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSI_KOL.FieldName = "SI_KOL"
        Me.colSI_KOL.Name = "colSI_KOL"
        Me.colSI_KOL.OptionsColumn.AllowEdit = False
        Me.colSI_KOL.OptionsColumn.AllowFocus = False
        Me.colSI_KOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSI_KOL.Visible = True
        Me.colSI_KOL.VisibleIndex = 2
        '
        'colSI_Aktivno
        '
        Me.colSI_Aktivno.FieldName = "SI_AKTIVNO"
        Me.colSI_Aktivno.Name = "colSI_Aktivno"
        Me.colSI_Aktivno.OptionsColumn.AllowEdit = False
        Me.colSI_Aktivno.OptionsColumn.AllowFocus = False
        Me.colSI_Aktivno.Visible = True
        Me.colSI_Aktivno.VisibleIndex = 3
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "SI_DATUM_VRIJEME"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.coldatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        Me.coldatum_vrijeme.OptionsColumn.TabStop = False
        '
        'colSI_NAPOMENA
        '
        Me.colSI_NAPOMENA.FieldName = "SI_NAPOMENA"
        Me.colSI_NAPOMENA.Name = "colSI_NAPOMENA"
        Me.colSI_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colSI_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colSI_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Sitni Inventar"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Sitni Inventar"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sitni Inventar"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Sitni Inventar"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Sitni Inventar"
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
        Me.xTC.Location = New System.Drawing.Point(689, 51)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 462)
        Me.xTC.TabIndex = 21
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.txtSI_NAPOMENA)
        Me.xTP1.Controls.Add(Me.lblSI_NAPOMENA)
        Me.xTP1.Controls.Add(Me.lblSI_KOL)
        Me.xTP1.Controls.Add(Me.txtSI_SIFRA)
        Me.xTP1.Controls.Add(Me.ceSI_Aktivno)
        Me.xTP1.Controls.Add(Me.txtSI_NAZIV)
        Me.xTP1.Controls.Add(Me.lblSI_NAZIV)
        Me.xTP1.Controls.Add(Me.lblSI_SIFRA)
        Me.xTP1.Controls.Add(Me.ceSI_KOL)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 437)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'txtSI_NAPOMENA
        '
        Me.txtSI_NAPOMENA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSI_NAPOMENA.EditValue = ""
        Me.txtSI_NAPOMENA.EnterMoveNextControl = True
        Me.txtSI_NAPOMENA.Location = New System.Drawing.Point(109, 130)
        Me.txtSI_NAPOMENA.Name = "txtSI_NAPOMENA"
        Me.txtSI_NAPOMENA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSI_NAPOMENA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSI_NAPOMENA.Properties.MaxLength = 200
        Me.txtSI_NAPOMENA.Size = New System.Drawing.Size(513, 20)
        Me.txtSI_NAPOMENA.TabIndex = 12
        '
        'lblSI_NAPOMENA
        '
        Me.lblSI_NAPOMENA.Location = New System.Drawing.Point(24, 133)
        Me.lblSI_NAPOMENA.Name = "lblSI_NAPOMENA"
        Me.lblSI_NAPOMENA.Size = New System.Drawing.Size(82, 13)
        Me.lblSI_NAPOMENA.TabIndex = 13
        Me.lblSI_NAPOMENA.Text = "lblSI_NAPOMENA"
        '
        'lblSI_KOL
        '
        Me.lblSI_KOL.Location = New System.Drawing.Point(24, 81)
        Me.lblSI_KOL.Name = "lblSI_KOL"
        Me.lblSI_KOL.Size = New System.Drawing.Size(45, 13)
        Me.lblSI_KOL.TabIndex = 11
        Me.lblSI_KOL.Text = "lblSI_KOL"
        '
        'txtSI_SIFRA
        '
        Me.txtSI_SIFRA.EditValue = ""
        Me.txtSI_SIFRA.EnterMoveNextControl = True
        Me.txtSI_SIFRA.Location = New System.Drawing.Point(109, 24)
        Me.txtSI_SIFRA.Name = "txtSI_SIFRA"
        Me.txtSI_SIFRA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSI_SIFRA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSI_SIFRA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSI_SIFRA.Properties.MaxLength = 13
        Me.txtSI_SIFRA.Size = New System.Drawing.Size(158, 20)
        Me.txtSI_SIFRA.TabIndex = 1
        '
        'ceSI_Aktivno
        '
        Me.ceSI_Aktivno.Location = New System.Drawing.Point(109, 104)
        Me.ceSI_Aktivno.Name = "ceSI_Aktivno"
        Me.ceSI_Aktivno.Properties.Caption = "ceSI_Aktivno"
        Me.ceSI_Aktivno.Size = New System.Drawing.Size(218, 20)
        Me.ceSI_Aktivno.TabIndex = 8
        '
        'txtSI_NAZIV
        '
        Me.txtSI_NAZIV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSI_NAZIV.EditValue = ""
        Me.txtSI_NAZIV.EnterMoveNextControl = True
        Me.txtSI_NAZIV.Location = New System.Drawing.Point(109, 52)
        Me.txtSI_NAZIV.Name = "txtSI_NAZIV"
        Me.txtSI_NAZIV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSI_NAZIV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSI_NAZIV.Properties.MaxLength = 50
        Me.txtSI_NAZIV.Size = New System.Drawing.Size(513, 20)
        Me.txtSI_NAZIV.TabIndex = 2
        '
        'lblSI_NAZIV
        '
        Me.lblSI_NAZIV.Location = New System.Drawing.Point(24, 55)
        Me.lblSI_NAZIV.Name = "lblSI_NAZIV"
        Me.lblSI_NAZIV.Size = New System.Drawing.Size(56, 13)
        Me.lblSI_NAZIV.TabIndex = 2
        Me.lblSI_NAZIV.Text = "lblSI_NAZIV"
        '
        'lblSI_SIFRA
        '
        Me.lblSI_SIFRA.Location = New System.Drawing.Point(24, 27)
        Me.lblSI_SIFRA.Name = "lblSI_SIFRA"
        Me.lblSI_SIFRA.Size = New System.Drawing.Size(56, 13)
        Me.lblSI_SIFRA.TabIndex = 0
        Me.lblSI_SIFRA.Text = "lblSI_SIFRA"
        '
        'ceSI_KOL
        '
        Me.ceSI_KOL.EditValue = ""
        Me.ceSI_KOL.EnterMoveNextControl = True
        Me.ceSI_KOL.Location = New System.Drawing.Point(109, 78)
        Me.ceSI_KOL.Name = "ceSI_KOL"
        Me.ceSI_KOL.Properties.Appearance.Options.UseTextOptions = True
        Me.ceSI_KOL.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceSI_KOL.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceSI_KOL.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceSI_KOL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceSI_KOL.Properties.MaxLength = 100
        Me.ceSI_KOL.Size = New System.Drawing.Size(158, 20)
        Me.ceSI_KOL.TabIndex = 4
        '
        'SitniForm
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Font = New System.Drawing.Font("Tahoma", 7.8!)
        Me.IconOptions.Icon = CType(resources.GetObject("SitniForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(720, 520)
        Me.Name = "SitniForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SitniForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtSI_NAPOMENA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSI_SIFRA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSI_Aktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSI_NAZIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSI_KOL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents colSI_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSI_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSI_KOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSI_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtSI_SIFRA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceSI_Aktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtSI_NAZIV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSI_NAZIV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSI_SIFRA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSI_KOL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSI_KOL As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtSI_NAPOMENA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSI_NAPOMENA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSI_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
End Class
