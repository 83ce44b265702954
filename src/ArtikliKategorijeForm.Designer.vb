<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ArtikliKategorijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArtikliKategorijeForm))
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl()
        Me.GViewGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAGP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_Boja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemColorEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.colAGP_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBdatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_Web = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_LYONESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_GRANICAKOLICINE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTP2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceAGP_GRANICAKOLICINE = New DevExpress.XtraEditors.CalcEdit()
        Me.lblAGP_GRANICAKOLICINE = New DevExpress.XtraEditors.LabelControl()
        Me.lblAGP_LYONESS = New DevExpress.XtraEditors.LabelControl()
        Me.txtAGP_LYONESS = New DevExpress.XtraEditors.TextEdit()
        Me.ceAGP_Web = New DevExpress.XtraEditors.CheckEdit()
        Me.ceAGP_MARZA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblAGP_MARZA = New DevExpress.XtraEditors.LabelControl()
        Me.MruKategorije = New DevExpress.XtraEditors.MRUEdit()
        Me.lblAGP_KATEGORIJA = New DevExpress.XtraEditors.LabelControl()
        Me.lblAGP_Boja = New DevExpress.XtraEditors.LabelControl()
        Me.lblAGP_NAZIV2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAGP_NAZIV2 = New DevExpress.XtraEditors.TextEdit()
        Me.ceAGP_Aktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAGP_NAZIV = New DevExpress.XtraEditors.TextEdit()
        Me.lblAGP_NAZIV = New DevExpress.XtraEditors.LabelControl()
        Me.ceAGP_Boja = New DevExpress.XtraEditors.ColorEdit()
        Me.xTC2 = New DevExpress.XtraTab.XtraTabControl()
        Me.CalcEdit1 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEdit2 = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcijeGrupe = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTP2.SuspendLayout()
        CType(Me.ceAGP_GRANICAKOLICINE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAGP_LYONESS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAGP_Web.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAGP_MARZA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MruKategorije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAGP_NAZIV2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAGP_Aktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAGP_NAZIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAGP_Boja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC2.SuspendLayout()
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcijeGrupe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(686, 490)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 6
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(686, 528)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kategorije i Grupe artikala"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kategorije i Grupe artikala"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kategorije i Grupe artikala"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kategorije i Grupe artikala"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kategorije i Grupe artikala"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GCGrupe
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 50)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'GCGrupe
        '
        Me.GCGrupe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGrupe.Location = New System.Drawing.Point(10, 90)
        Me.GCGrupe.MainView = Me.GViewGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemColorEdit2})
        Me.GCGrupe.Size = New System.Drawing.Size(668, 470)
        Me.GCGrupe.TabIndex = 12
        Me.GCGrupe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewGrupe})
        '
        'GViewGrupe
        '
        Me.GViewGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAGP_ID, Me.colAGP_NAZIV, Me.colAGP_NAZIV2, Me.colAGP_Boja, Me.colAGP_Aktivno, Me.colBdatum_vrijeme, Me.colAGP_KATEGORIJA, Me.colAGP_MARZA, Me.colAGP_Web, Me.colAGP_LYONESS, Me.colAGP_GRANICAKOLICINE})
        Me.GViewGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewGrupe.GridControl = Me.GCGrupe
        Me.GViewGrupe.Name = "GViewGrupe"
        Me.GViewGrupe.OptionsCustomization.AllowGroup = False
        Me.GViewGrupe.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GViewGrupe.OptionsFilter.AllowFilterEditor = False
        Me.GViewGrupe.OptionsLayout.StoreAllOptions = True
        Me.GViewGrupe.OptionsLayout.StoreAppearance = True
        Me.GViewGrupe.OptionsView.ShowAutoFilterRow = True
        Me.GViewGrupe.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GViewGrupe.OptionsView.ShowGroupPanel = False
        Me.GViewGrupe.OptionsView.ShowIndicator = False
        '
        'colAGP_ID
        '
        Me.colAGP_ID.FieldName = "AGP_ID"
        Me.colAGP_ID.Name = "colAGP_ID"
        Me.colAGP_ID.OptionsColumn.AllowEdit = False
        Me.colAGP_ID.OptionsColumn.AllowFocus = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 0
        Me.colAGP_NAZIV.Width = 252
        '
        'colAGP_NAZIV2
        '
        Me.colAGP_NAZIV2.FieldName = "AGP_NAZIV2"
        Me.colAGP_NAZIV2.Name = "colAGP_NAZIV2"
        Me.colAGP_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colAGP_Boja
        '
        Me.colAGP_Boja.ColumnEdit = Me.RepositoryItemColorEdit2
        Me.colAGP_Boja.FieldName = "AGP_BOJA"
        Me.colAGP_Boja.Name = "colAGP_Boja"
        Me.colAGP_Boja.OptionsColumn.AllowEdit = False
        Me.colAGP_Boja.OptionsColumn.AllowFocus = False
        Me.colAGP_Boja.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_Boja.Visible = True
        Me.colAGP_Boja.VisibleIndex = 1
        Me.colAGP_Boja.Width = 120
        '
        'RepositoryItemColorEdit2
        '
        Me.RepositoryItemColorEdit2.AutoHeight = False
        Me.RepositoryItemColorEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.RepositoryItemColorEdit2.Name = "RepositoryItemColorEdit2"
        Me.RepositoryItemColorEdit2.StoreColorAsInteger = True
        '
        'colAGP_Aktivno
        '
        Me.colAGP_Aktivno.FieldName = "AGP_AKTIVNO"
        Me.colAGP_Aktivno.Name = "colAGP_Aktivno"
        Me.colAGP_Aktivno.OptionsColumn.AllowEdit = False
        Me.colAGP_Aktivno.OptionsColumn.AllowFocus = False
        Me.colAGP_Aktivno.OptionsColumn.FixedWidth = True
        Me.colAGP_Aktivno.Width = 60
        '
        'colBdatum_vrijeme
        '
        Me.colBdatum_vrijeme.FieldName = "AGP_DATUM_VRIJEME"
        Me.colBdatum_vrijeme.Name = "colBdatum_vrijeme"
        Me.colBdatum_vrijeme.OptionsColumn.AllowEdit = False
        Me.colBdatum_vrijeme.OptionsColumn.AllowFocus = False
        Me.colBdatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_KATEGORIJA
        '
        Me.colAGP_KATEGORIJA.FieldName = "AGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.Name = "colAGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowEdit = False
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowFocus = False
        Me.colAGP_KATEGORIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_KATEGORIJA.Visible = True
        Me.colAGP_KATEGORIJA.VisibleIndex = 2
        '
        'colAGP_MARZA
        '
        Me.colAGP_MARZA.FieldName = "AGP_MARZA"
        Me.colAGP_MARZA.Name = "colAGP_MARZA"
        Me.colAGP_MARZA.OptionsColumn.AllowEdit = False
        Me.colAGP_MARZA.OptionsColumn.AllowFocus = False
        Me.colAGP_MARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colAGP_Web
        '
        Me.colAGP_Web.Caption = "Web"
        Me.colAGP_Web.FieldName = "AGP_Web"
        Me.colAGP_Web.Name = "colAGP_Web"
        Me.colAGP_Web.OptionsColumn.AllowEdit = False
        Me.colAGP_Web.OptionsColumn.AllowFocus = False
        Me.colAGP_Web.OptionsColumn.FixedWidth = True
        Me.colAGP_Web.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAGP_Web.Width = 55
        '
        'colAGP_LYONESS
        '
        Me.colAGP_LYONESS.FieldName = "AGP_LYONESS"
        Me.colAGP_LYONESS.Name = "colAGP_LYONESS"
        Me.colAGP_LYONESS.OptionsColumn.AllowEdit = False
        Me.colAGP_LYONESS.OptionsColumn.AllowFocus = False
        Me.colAGP_LYONESS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colAGP_GRANICAKOLICINE
        '
        Me.colAGP_GRANICAKOLICINE.FieldName = "AGP_GRANICAKOLICINE"
        Me.colAGP_GRANICAKOLICINE.Name = "colAGP_GRANICAKOLICINE"
        Me.colAGP_GRANICAKOLICINE.OptionsColumn.AllowEdit = False
        Me.colAGP_GRANICAKOLICINE.OptionsColumn.AllowFocus = False
        Me.colAGP_GRANICAKOLICINE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'xTP2
        '
        Me.xTP2.Controls.Add(Me.ceAGP_GRANICAKOLICINE)
        Me.xTP2.Controls.Add(Me.lblAGP_GRANICAKOLICINE)
        Me.xTP2.Controls.Add(Me.lblAGP_LYONESS)
        Me.xTP2.Controls.Add(Me.txtAGP_LYONESS)
        Me.xTP2.Controls.Add(Me.ceAGP_Web)
        Me.xTP2.Controls.Add(Me.ceAGP_MARZA)
        Me.xTP2.Controls.Add(Me.lblAGP_MARZA)
        Me.xTP2.Controls.Add(Me.MruKategorije)
        Me.xTP2.Controls.Add(Me.lblAGP_KATEGORIJA)
        Me.xTP2.Controls.Add(Me.lblAGP_Boja)
        Me.xTP2.Controls.Add(Me.lblAGP_NAZIV2)
        Me.xTP2.Controls.Add(Me.txtAGP_NAZIV2)
        Me.xTP2.Controls.Add(Me.ceAGP_Aktivno)
        Me.xTP2.Controls.Add(Me.txtAGP_NAZIV)
        Me.xTP2.Controls.Add(Me.lblAGP_NAZIV)
        Me.xTP2.Controls.Add(Me.ceAGP_Boja)
        Me.xTP2.Name = "xTP2"
        Me.xTP2.Size = New System.Drawing.Size(668, 445)
        Me.xTP2.Text = "xTP2"
        '
        'ceAGP_GRANICAKOLICINE
        '
        Me.ceAGP_GRANICAKOLICINE.EnterMoveNextControl = True
        Me.ceAGP_GRANICAKOLICINE.Location = New System.Drawing.Point(107, 338)
        Me.ceAGP_GRANICAKOLICINE.Name = "ceAGP_GRANICAKOLICINE"
        Me.ceAGP_GRANICAKOLICINE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceAGP_GRANICAKOLICINE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceAGP_GRANICAKOLICINE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.ceAGP_GRANICAKOLICINE.Properties.DisplayFormat.FormatString = "n0"
        Me.ceAGP_GRANICAKOLICINE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAGP_GRANICAKOLICINE.Properties.EditFormat.FormatString = "n0"
        Me.ceAGP_GRANICAKOLICINE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAGP_GRANICAKOLICINE.Properties.MaskSettings.Set("mask", "n0")
        Me.ceAGP_GRANICAKOLICINE.Properties.Precision = 2
        Me.ceAGP_GRANICAKOLICINE.Size = New System.Drawing.Size(214, 20)
        Me.ceAGP_GRANICAKOLICINE.TabIndex = 13
        '
        'lblAGP_GRANICAKOLICINE
        '
        Me.lblAGP_GRANICAKOLICINE.Location = New System.Drawing.Point(107, 319)
        Me.lblAGP_GRANICAKOLICINE.Name = "lblAGP_GRANICAKOLICINE"
        Me.lblAGP_GRANICAKOLICINE.Size = New System.Drawing.Size(129, 13)
        Me.lblAGP_GRANICAKOLICINE.TabIndex = 12
        Me.lblAGP_GRANICAKOLICINE.Text = "lblAGP_GRANICAKOLICINE"
        '
        'lblAGP_LYONESS
        '
        Me.lblAGP_LYONESS.Location = New System.Drawing.Point(107, 273)
        Me.lblAGP_LYONESS.Name = "lblAGP_LYONESS"
        Me.lblAGP_LYONESS.Size = New System.Drawing.Size(80, 13)
        Me.lblAGP_LYONESS.TabIndex = 10
        Me.lblAGP_LYONESS.Text = "lblAGP_LYONESS"
        '
        'txtAGP_LYONESS
        '
        Me.txtAGP_LYONESS.EnterMoveNextControl = True
        Me.txtAGP_LYONESS.Location = New System.Drawing.Point(107, 292)
        Me.txtAGP_LYONESS.Name = "txtAGP_LYONESS"
        Me.txtAGP_LYONESS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAGP_LYONESS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAGP_LYONESS.Properties.MaxLength = 50
        Me.txtAGP_LYONESS.Size = New System.Drawing.Size(214, 20)
        Me.txtAGP_LYONESS.TabIndex = 11
        '
        'ceAGP_Web
        '
        Me.ceAGP_Web.EnterMoveNextControl = True
        Me.ceAGP_Web.Location = New System.Drawing.Point(107, 390)
        Me.ceAGP_Web.Name = "ceAGP_Web"
        Me.ceAGP_Web.Properties.Caption = "Web"
        Me.ceAGP_Web.Size = New System.Drawing.Size(392, 20)
        Me.ceAGP_Web.TabIndex = 15
        '
        'ceAGP_MARZA
        '
        Me.ceAGP_MARZA.EnterMoveNextControl = True
        Me.ceAGP_MARZA.Location = New System.Drawing.Point(107, 240)
        Me.ceAGP_MARZA.Name = "ceAGP_MARZA"
        Me.ceAGP_MARZA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceAGP_MARZA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceAGP_MARZA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.ceAGP_MARZA.Properties.DisplayFormat.FormatString = "n2"
        Me.ceAGP_MARZA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAGP_MARZA.Properties.EditFormat.FormatString = "n2"
        Me.ceAGP_MARZA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceAGP_MARZA.Properties.MaskSettings.Set("mask", "n2")
        Me.ceAGP_MARZA.Properties.Precision = 2
        Me.ceAGP_MARZA.Size = New System.Drawing.Size(214, 20)
        Me.ceAGP_MARZA.TabIndex = 9
        '
        'lblAGP_MARZA
        '
        Me.lblAGP_MARZA.Location = New System.Drawing.Point(107, 221)
        Me.lblAGP_MARZA.Name = "lblAGP_MARZA"
        Me.lblAGP_MARZA.Size = New System.Drawing.Size(71, 13)
        Me.lblAGP_MARZA.TabIndex = 8
        Me.lblAGP_MARZA.Text = "lblAGP_MARZA"
        '
        'MruKategorije
        '
        Me.MruKategorije.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MruKategorije.Location = New System.Drawing.Point(107, 188)
        Me.MruKategorije.Name = "MruKategorije"
        Me.MruKategorije.Properties.AllowRemoveMRUItems = False
        Me.MruKategorije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MruKategorije.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MruKategorije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.MruKategorije.Size = New System.Drawing.Size(348, 20)
        Me.MruKategorije.TabIndex = 7
        '
        'lblAGP_KATEGORIJA
        '
        Me.lblAGP_KATEGORIJA.Location = New System.Drawing.Point(107, 169)
        Me.lblAGP_KATEGORIJA.Name = "lblAGP_KATEGORIJA"
        Me.lblAGP_KATEGORIJA.Size = New System.Drawing.Size(99, 13)
        Me.lblAGP_KATEGORIJA.TabIndex = 6
        Me.lblAGP_KATEGORIJA.Text = "lblAGP_KATEGORIJA"
        '
        'lblAGP_Boja
        '
        Me.lblAGP_Boja.Location = New System.Drawing.Point(107, 117)
        Me.lblAGP_Boja.Name = "lblAGP_Boja"
        Me.lblAGP_Boja.Size = New System.Drawing.Size(57, 13)
        Me.lblAGP_Boja.TabIndex = 4
        Me.lblAGP_Boja.Text = "lblAGP_Boja"
        '
        'lblAGP_NAZIV2
        '
        Me.lblAGP_NAZIV2.Location = New System.Drawing.Point(107, 66)
        Me.lblAGP_NAZIV2.Name = "lblAGP_NAZIV2"
        Me.lblAGP_NAZIV2.Size = New System.Drawing.Size(72, 13)
        Me.lblAGP_NAZIV2.TabIndex = 2
        Me.lblAGP_NAZIV2.Text = "lblAGP_NAZIV2"
        '
        'txtAGP_NAZIV2
        '
        Me.txtAGP_NAZIV2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAGP_NAZIV2.EnterMoveNextControl = True
        Me.txtAGP_NAZIV2.Location = New System.Drawing.Point(107, 85)
        Me.txtAGP_NAZIV2.Name = "txtAGP_NAZIV2"
        Me.txtAGP_NAZIV2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAGP_NAZIV2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAGP_NAZIV2.Properties.MaxLength = 50
        Me.txtAGP_NAZIV2.Size = New System.Drawing.Size(214, 20)
        Me.txtAGP_NAZIV2.TabIndex = 3
        '
        'ceAGP_Aktivno
        '
        Me.ceAGP_Aktivno.EnterMoveNextControl = True
        Me.ceAGP_Aktivno.Location = New System.Drawing.Point(107, 364)
        Me.ceAGP_Aktivno.Name = "ceAGP_Aktivno"
        Me.ceAGP_Aktivno.Properties.Caption = "ceAGP_Aktivno"
        Me.ceAGP_Aktivno.Size = New System.Drawing.Size(303, 20)
        Me.ceAGP_Aktivno.TabIndex = 14
        '
        'txtAGP_NAZIV
        '
        Me.txtAGP_NAZIV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAGP_NAZIV.EnterMoveNextControl = True
        Me.txtAGP_NAZIV.Location = New System.Drawing.Point(107, 39)
        Me.txtAGP_NAZIV.Name = "txtAGP_NAZIV"
        Me.txtAGP_NAZIV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAGP_NAZIV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAGP_NAZIV.Properties.MaxLength = 50
        Me.txtAGP_NAZIV.Size = New System.Drawing.Size(214, 20)
        Me.txtAGP_NAZIV.TabIndex = 1
        '
        'lblAGP_NAZIV
        '
        Me.lblAGP_NAZIV.Location = New System.Drawing.Point(107, 20)
        Me.lblAGP_NAZIV.Name = "lblAGP_NAZIV"
        Me.lblAGP_NAZIV.Size = New System.Drawing.Size(66, 13)
        Me.lblAGP_NAZIV.TabIndex = 0
        Me.lblAGP_NAZIV.Text = "lblAGP_NAZIV"
        '
        'ceAGP_Boja
        '
        Me.ceAGP_Boja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceAGP_Boja.EditValue = System.Drawing.Color.Empty
        Me.ceAGP_Boja.EnterMoveNextControl = True
        Me.ceAGP_Boja.Location = New System.Drawing.Point(107, 136)
        Me.ceAGP_Boja.Name = "ceAGP_Boja"
        Me.ceAGP_Boja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceAGP_Boja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceAGP_Boja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.ceAGP_Boja.Properties.MaxLength = 50
        Me.ceAGP_Boja.Properties.StoreColorAsInteger = True
        Me.ceAGP_Boja.Size = New System.Drawing.Size(214, 20)
        Me.ceAGP_Boja.TabIndex = 5
        '
        'xTC2
        '
        Me.xTC2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC2.Location = New System.Drawing.Point(716, 216)
        Me.xTC2.Name = "xTC2"
        Me.xTC2.SelectedTabPage = Me.xTP2
        Me.xTC2.Size = New System.Drawing.Size(670, 470)
        Me.xTC2.TabIndex = 1
        Me.xTC2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP2})
        Me.xTC2.TabStop = False
        Me.xTC2.Visible = False
        '
        'CalcEdit1
        '
        Me.CalcEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEdit1.EnterMoveNextControl = True
        Me.CalcEdit1.Location = New System.Drawing.Point(85, 217)
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.CalcEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CalcEdit1.Properties.DisplayFormat.FormatString = "N2"
        Me.CalcEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.CalcEdit1.Properties.EditFormat.FormatString = "N2"
        Me.CalcEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.CalcEdit1.Size = New System.Drawing.Size(107, 20)
        Me.CalcEdit1.TabIndex = 14
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(85, 198)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "lblAGP_MarzaVP"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(85, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "lblAGP_ID"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(85, 153)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "lblAGP_NAZIV2"
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(85, 172)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit1.Properties.MaxLength = 50
        Me.TextEdit1.Size = New System.Drawing.Size(379, 20)
        Me.TextEdit1.TabIndex = 3
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(83, 352)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "CheckEdit1"
        Me.CheckEdit2.Size = New System.Drawing.Size(355, 20)
        Me.CheckEdit2.TabIndex = 4
        '
        'TextEdit2
        '
        Me.TextEdit2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(85, 127)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit2.Properties.MaxLength = 50
        Me.TextEdit2.Size = New System.Drawing.Size(379, 20)
        Me.TextEdit2.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(85, 108)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "lblAGP_NAZIV"
        '
        'TextEdit4
        '
        Me.TextEdit4.EnterMoveNextControl = True
        Me.TextEdit4.Location = New System.Drawing.Point(85, 326)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit4.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit4.Properties.MaxLength = 4
        Me.TextEdit4.Size = New System.Drawing.Size(126, 20)
        Me.TextEdit4.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(85, 307)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "LabelControl4"
        '
        'CalcEdit2
        '
        Me.CalcEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEdit2.EnterMoveNextControl = True
        Me.CalcEdit2.Location = New System.Drawing.Point(85, 217)
        Me.CalcEdit2.Name = "CalcEdit2"
        Me.CalcEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.CalcEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CalcEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CalcEdit2.Properties.DisplayFormat.FormatString = "N2"
        Me.CalcEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.CalcEdit2.Properties.EditFormat.FormatString = "N2"
        Me.CalcEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.CalcEdit2.Size = New System.Drawing.Size(107, 20)
        Me.CalcEdit2.TabIndex = 14
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(85, 198)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "lblAGP_MarzaVP"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(85, 29)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "lblAGP_ID"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(85, 153)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl9.TabIndex = 11
        Me.LabelControl9.Text = "lblAGP_NAZIV2"
        '
        'TextEdit5
        '
        Me.TextEdit5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit5.EnterMoveNextControl = True
        Me.TextEdit5.Location = New System.Drawing.Point(85, 172)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit5.Properties.MaxLength = 50
        Me.TextEdit5.Size = New System.Drawing.Size(379, 20)
        Me.TextEdit5.TabIndex = 3
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Location = New System.Drawing.Point(83, 352)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "CheckEdit1"
        Me.CheckEdit3.Size = New System.Drawing.Size(355, 19)
        Me.CheckEdit3.TabIndex = 4
        '
        'TextEdit6
        '
        Me.TextEdit6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(85, 127)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit6.Properties.MaxLength = 50
        Me.TextEdit6.Size = New System.Drawing.Size(379, 20)
        Me.TextEdit6.TabIndex = 2
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(85, 108)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl10.TabIndex = 2
        Me.LabelControl10.Text = "lblAGP_NAZIV"
        '
        'TextEdit7
        '
        Me.TextEdit7.EnterMoveNextControl = True
        Me.TextEdit7.Location = New System.Drawing.Point(85, 326)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TextEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit7.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextEdit7.Properties.MaxLength = 4
        Me.TextEdit7.Size = New System.Drawing.Size(126, 20)
        Me.TextEdit7.TabIndex = 1
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(85, 307)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl11.TabIndex = 0
        Me.LabelControl11.Text = "LabelControl4"
        '
        'cboOpcijeGrupe
        '
        Me.cboOpcijeGrupe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcijeGrupe.EnterMoveNextControl = True
        Me.cboOpcijeGrupe.Location = New System.Drawing.Point(759, 82)
        Me.cboOpcijeGrupe.Name = "cboOpcijeGrupe"
        Me.cboOpcijeGrupe.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcijeGrupe.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcijeGrupe.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcijeGrupe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcijeGrupe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.cboOpcijeGrupe.Properties.DropDownRows = 8
        Me.cboOpcijeGrupe.Properties.NullText = ""
        Me.cboOpcijeGrupe.Properties.ShowFooter = False
        Me.cboOpcijeGrupe.Properties.ShowHeader = False
        Me.cboOpcijeGrupe.Properties.ShowLines = False
        Me.cboOpcijeGrupe.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcijeGrupe.TabIndex = 13
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(686, 452)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 11
        Me.btnBrisi.Text = "btnBrisi"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(686, 376)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 9
        Me.btnNovi.Text = "Novi"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(686, 414)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 10
        Me.btnIzmjeni.Text = "Izmjeni"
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
        Me.lblTIP.Location = New System.Drawing.Point(10, 10)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(770, 80)
        Me.lblTIP.TabIndex = 11
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(716, 10)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 14
        '
        'ArtikliKategorijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(794, 572)
        Me.Controls.Add(Me.xTC2)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.cboOpcijeGrupe)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.Icon = CType(resources.GetObject("ArtikliKategorijeForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(796, 604)
        Me.Name = "ArtikliKategorijeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArtikliKategorijeForm"
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTP2.ResumeLayout(False)
        Me.xTP2.PerformLayout()
        CType(Me.ceAGP_GRANICAKOLICINE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAGP_LYONESS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAGP_Web.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAGP_MARZA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MruKategorije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAGP_NAZIV2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAGP_Aktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAGP_NAZIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAGP_Boja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC2.ResumeLayout(False)
        CType(Me.CalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcijeGrupe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents xTP2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblAGP_NAZIV2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAGP_NAZIV2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceAGP_Aktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtAGP_NAZIV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAGP_NAZIV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xTC2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents CalcEdit1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEdit2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAGP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBdatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAGP_Boja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colAGP_Boja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceAGP_Boja As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOpcijeGrupe As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RepositoryItemColorEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblAGP_KATEGORIJA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colAGP_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MruKategorije As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents colAGP_MARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblAGP_MARZA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceAGP_MARZA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceAGP_Web As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colAGP_Web As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_LYONESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblAGP_LYONESS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAGP_LYONESS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceAGP_GRANICAKOLICINE As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblAGP_GRANICAKOLICINE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colAGP_GRANICAKOLICINE As DevExpress.XtraGrid.Columns.GridColumn
End Class
