<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReversiSitniForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReversiSitniForm))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_REV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_REV_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_REV_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_REV_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbnZaposleni = New DevExpress.XtraEditors.LabelControl()
        Me.txtZaposleni = New DevExpress.XtraEditors.TextEdit()
        Me.cbRevers = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblRevNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.lblZaposleni = New DevExpress.XtraEditors.LabelControl()
        Me.lblRevDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtSS_OPIS = New DevExpress.XtraEditors.TextEdit()
        Me.lblSS_OPIS = New DevExpress.XtraEditors.LabelControl()
        Me.txtSS_SIFRA = New DevExpress.XtraEditors.TextEdit()
        Me.lblSS_SIFRA = New DevExpress.XtraEditors.LabelControl()
        Me.deRevDatum = New DevExpress.XtraEditors.DateEdit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtZaposleni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbRevers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSS_OPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSS_SIFRA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRevDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRevDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 86)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(611, 434)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSS_SIFRA, Me.colSS_NAZIV, Me.colSS_REV, Me.colSS_REV_PARTNER, Me.colSS_REV_DATUM, Me.colSS_REV_NAPOMENA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSS_SIFRA
        '
        Me.colSS_SIFRA.FieldName = "SS_SIFRA"
        Me.colSS_SIFRA.Name = "colSS_SIFRA"
        Me.colSS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colSS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colSS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_SIFRA.Visible = True
        Me.colSS_SIFRA.VisibleIndex = 0
        '
        'colSS_NAZIV
        '
        Me.colSS_NAZIV.FieldName = "SS_NAZIV"
        Me.colSS_NAZIV.Name = "colSS_NAZIV"
        Me.colSS_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSS_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSS_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_NAZIV.Visible = True
        Me.colSS_NAZIV.VisibleIndex = 1
        Me.colSS_NAZIV.Width = 180
        '
        'colSS_REV
        '
        Me.colSS_REV.FieldName = "SS_REV"
        Me.colSS_REV.Name = "colSS_REV"
        Me.colSS_REV.OptionsColumn.AllowEdit = False
        Me.colSS_REV.OptionsColumn.AllowFocus = False
        Me.colSS_REV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_REV.Visible = True
        Me.colSS_REV.VisibleIndex = 2
        Me.colSS_REV.Width = 87
        '
        'colSS_REV_PARTNER
        '
        Me.colSS_REV_PARTNER.FieldName = "SS_REV_PARTNER"
        Me.colSS_REV_PARTNER.Name = "colSS_REV_PARTNER"
        Me.colSS_REV_PARTNER.OptionsColumn.AllowEdit = False
        Me.colSS_REV_PARTNER.OptionsColumn.AllowFocus = False
        Me.colSS_REV_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_REV_PARTNER.Visible = True
        Me.colSS_REV_PARTNER.VisibleIndex = 3
        Me.colSS_REV_PARTNER.Width = 87
        '
        'colSS_REV_DATUM
        '
        Me.colSS_REV_DATUM.FieldName = "SS_REV_DATUM"
        Me.colSS_REV_DATUM.Name = "colSS_REV_DATUM"
        Me.colSS_REV_DATUM.OptionsColumn.AllowEdit = False
        Me.colSS_REV_DATUM.OptionsColumn.AllowFocus = False
        Me.colSS_REV_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_REV_DATUM.Visible = True
        Me.colSS_REV_DATUM.VisibleIndex = 4
        Me.colSS_REV_DATUM.Width = 87
        '
        'colSS_REV_NAPOMENA
        '
        Me.colSS_REV_NAPOMENA.FieldName = "SS_REV_NAPOMENA"
        Me.colSS_REV_NAPOMENA.Name = "colSS_REV_NAPOMENA"
        Me.colSS_REV_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colSS_REV_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colSS_REV_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_REV_NAPOMENA.Visible = True
        Me.colSS_REV_NAPOMENA.VisibleIndex = 5
        Me.colSS_REV_NAPOMENA.Width = 93
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(629, 450)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "print"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(629, 488)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "izlaz"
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
        Me.PrintableComponentLink1.Component = Me.GCC
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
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
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(733, 80)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(661, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 60
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(629, 412)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 3
        Me.btnIzmjeni.Text = "izmjeni"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(702, 86)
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
        Me.cboOpcije.TabIndex = 61
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(661, 138)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(611, 434)
        Me.xTC.TabIndex = 62
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lbnZaposleni)
        Me.xTP1.Controls.Add(Me.txtZaposleni)
        Me.xTP1.Controls.Add(Me.cbRevers)
        Me.xTP1.Controls.Add(Me.txtNapomena)
        Me.xTP1.Controls.Add(Me.lblRevNapomena)
        Me.xTP1.Controls.Add(Me.lblZaposleni)
        Me.xTP1.Controls.Add(Me.lblRevDatum)
        Me.xTP1.Controls.Add(Me.txtSS_OPIS)
        Me.xTP1.Controls.Add(Me.lblSS_OPIS)
        Me.xTP1.Controls.Add(Me.txtSS_SIFRA)
        Me.xTP1.Controls.Add(Me.lblSS_SIFRA)
        Me.xTP1.Controls.Add(Me.deRevDatum)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(609, 409)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lbnZaposleni
        '
        Me.lbnZaposleni.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnZaposleni.Enabled = False
        Me.lbnZaposleni.Location = New System.Drawing.Point(231, 224)
        Me.lbnZaposleni.Name = "lbnZaposleni"
        Me.lbnZaposleni.Size = New System.Drawing.Size(357, 17)
        Me.lbnZaposleni.TabIndex = 9
        Me.lbnZaposleni.Text = "lbnZaposleni"
        '
        'txtZaposleni
        '
        Me.txtZaposleni.EnterMoveNextControl = True
        Me.txtZaposleni.Location = New System.Drawing.Point(85, 221)
        Me.txtZaposleni.Name = "txtZaposleni"
        Me.txtZaposleni.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtZaposleni.Size = New System.Drawing.Size(134, 20)
        Me.txtZaposleni.TabIndex = 8
        '
        'cbRevers
        '
        Me.cbRevers.EnterMoveNextControl = True
        Me.cbRevers.Location = New System.Drawing.Point(85, 131)
        Me.cbRevers.Name = "cbRevers"
        Me.cbRevers.Properties.Caption = "cbRevers"
        Me.cbRevers.Size = New System.Drawing.Size(75, 20)
        Me.cbRevers.TabIndex = 4
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.Enabled = False
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(85, 265)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(340, 108)
        Me.txtNapomena.TabIndex = 11
        '
        'lblRevNapomena
        '
        Me.lblRevNapomena.Enabled = False
        Me.lblRevNapomena.Location = New System.Drawing.Point(85, 246)
        Me.lblRevNapomena.Name = "lblRevNapomena"
        Me.lblRevNapomena.Size = New System.Drawing.Size(80, 13)
        Me.lblRevNapomena.TabIndex = 10
        Me.lblRevNapomena.Text = "lblRevNapomena"
        '
        'lblZaposleni
        '
        Me.lblZaposleni.Enabled = False
        Me.lblZaposleni.Location = New System.Drawing.Point(85, 201)
        Me.lblZaposleni.Name = "lblZaposleni"
        Me.lblZaposleni.Size = New System.Drawing.Size(55, 13)
        Me.lblZaposleni.TabIndex = 7
        Me.lblZaposleni.Text = "lblZaposleni"
        '
        'lblRevDatum
        '
        Me.lblRevDatum.Enabled = False
        Me.lblRevDatum.Location = New System.Drawing.Point(85, 156)
        Me.lblRevDatum.Name = "lblRevDatum"
        Me.lblRevDatum.Size = New System.Drawing.Size(60, 13)
        Me.lblRevDatum.TabIndex = 5
        Me.lblRevDatum.Text = "lblRevDatum"
        '
        'txtSS_OPIS
        '
        Me.txtSS_OPIS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSS_OPIS.Enabled = False
        Me.txtSS_OPIS.EnterMoveNextControl = True
        Me.txtSS_OPIS.Location = New System.Drawing.Point(85, 79)
        Me.txtSS_OPIS.Name = "txtSS_OPIS"
        Me.txtSS_OPIS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSS_OPIS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSS_OPIS.Properties.MaxLength = 100
        Me.txtSS_OPIS.Size = New System.Drawing.Size(340, 20)
        Me.txtSS_OPIS.TabIndex = 3
        '
        'lblSS_OPIS
        '
        Me.lblSS_OPIS.Location = New System.Drawing.Point(85, 60)
        Me.lblSS_OPIS.Name = "lblSS_OPIS"
        Me.lblSS_OPIS.Size = New System.Drawing.Size(52, 13)
        Me.lblSS_OPIS.TabIndex = 2
        Me.lblSS_OPIS.Text = "lblSS_OPIS"
        '
        'txtSS_SIFRA
        '
        Me.txtSS_SIFRA.Enabled = False
        Me.txtSS_SIFRA.EnterMoveNextControl = True
        Me.txtSS_SIFRA.Location = New System.Drawing.Point(85, 34)
        Me.txtSS_SIFRA.Name = "txtSS_SIFRA"
        Me.txtSS_SIFRA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSS_SIFRA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSS_SIFRA.Properties.MaxLength = 13
        Me.txtSS_SIFRA.Size = New System.Drawing.Size(134, 20)
        Me.txtSS_SIFRA.TabIndex = 1
        '
        'lblSS_SIFRA
        '
        Me.lblSS_SIFRA.Location = New System.Drawing.Point(85, 15)
        Me.lblSS_SIFRA.Name = "lblSS_SIFRA"
        Me.lblSS_SIFRA.Size = New System.Drawing.Size(58, 13)
        Me.lblSS_SIFRA.TabIndex = 0
        Me.lblSS_SIFRA.Text = "lblSS_SIFRA"
        '
        'deRevDatum
        '
        Me.deRevDatum.EditValue = Nothing
        Me.deRevDatum.Enabled = False
        Me.deRevDatum.EnterMoveNextControl = True
        Me.deRevDatum.Location = New System.Drawing.Point(85, 175)
        Me.deRevDatum.Name = "deRevDatum"
        Me.deRevDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRevDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRevDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRevDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRevDatum.Properties.Mask.EditMask = ""
        Me.deRevDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRevDatum.Properties.MaxLength = 100
        Me.deRevDatum.Size = New System.Drawing.Size(134, 20)
        Me.deRevDatum.TabIndex = 6
        '
        'ReversiSitniForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(737, 532)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GCC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("ReversiSitniForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(650, 500)
        Me.Name = "ReversiSitniForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ReversiSitniForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtZaposleni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbRevers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSS_OPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSS_SIFRA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRevDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRevDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSS_REV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_REV_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_REV_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_REV_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblRevNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblZaposleni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRevDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSS_OPIS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSS_OPIS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSS_SIFRA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSS_SIFRA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deRevDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbRevers As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbnZaposleni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtZaposleni As DevExpress.XtraEditors.TextEdit
End Class
