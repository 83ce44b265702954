<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FUCjenovnikForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FUCjenovnikForm))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colART_USLUGEPRIHOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colK_OPISKONTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_DANITRAJANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.comboOpcije = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceUlaznefakture = New DevExpress.XtraEditors.CheckEdit()
        Me.lblTKU = New DevExpress.XtraEditors.LabelControl()
        Me.cboTKU = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnZamjenaSifre = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHTMLOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtHTMLOPIS = New DevExpress.XtraEditors.MemoExEdit()
        Me.lblImg = New DevExpress.XtraEditors.LabelControl()
        Me.imgArtikal = New DevExpress.XtraEditors.PictureEdit()
        Me.ceSaPDV = New DevExpress.XtraEditors.CalcEdit()
        Me.lblSaPDV = New DevExpress.XtraEditors.LabelControl()
        Me.ceBezPDV = New DevExpress.XtraEditors.CalcEdit()
        Me.lblBezPDV = New DevExpress.XtraEditors.LabelControl()
        Me.txtJM = New DevExpress.XtraEditors.TextEdit()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.lbnKontoPrihoda = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoPrihoda = New DevExpress.XtraEditors.TextEdit()
        Me.lblKontoPrihoda = New DevExpress.XtraEditors.LabelControl()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.LookupTarifa = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.lblNaziv2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv2 = New DevExpress.XtraEditors.MemoEdit()
        Me.PrintGCControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.ceViseStavki = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPrenos = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.ceUlaznefakture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTKU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHTMLOPIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgArtikal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSaPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBezPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoPrihoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGCControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceViseStavki.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 86)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(703, 463)
        Me.GControl.TabIndex = 7
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colART_USLUGEPRIHOD, Me.colK_OPISKONTA, Me.colART_SIFRA, Me.colART_NAZIV, Me.colART_NAZIV2, Me.colART_JM, Me.colART_TARIFA, Me.colART_VRSTA, Me.colCIJENABEZ, Me.colCIJENASA, Me.colART_AKTIVNO, Me.colMarka, Me.colART_DANITRAJANJA, Me.colART_POS_PLUKASE})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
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
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colART_USLUGEPRIHOD, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colART_USLUGEPRIHOD
        '
        Me.colART_USLUGEPRIHOD.FieldName = "ART_USLUGEPRIHOD"
        Me.colART_USLUGEPRIHOD.Name = "colART_USLUGEPRIHOD"
        Me.colART_USLUGEPRIHOD.OptionsColumn.AllowEdit = False
        Me.colART_USLUGEPRIHOD.OptionsColumn.AllowFocus = False
        Me.colART_USLUGEPRIHOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_USLUGEPRIHOD.Width = 50
        '
        'colK_OPISKONTA
        '
        Me.colK_OPISKONTA.FieldName = "K_OPISKONTA"
        Me.colK_OPISKONTA.Name = "colK_OPISKONTA"
        Me.colK_OPISKONTA.OptionsColumn.AllowEdit = False
        Me.colK_OPISKONTA.OptionsColumn.AllowFocus = False
        Me.colK_OPISKONTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colK_OPISKONTA.Width = 60
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 0
        Me.colART_SIFRA.Width = 85
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 250
        '
        'colART_NAZIV2
        '
        Me.colART_NAZIV2.FieldName = "ART_NAZIV2"
        Me.colART_NAZIV2.Name = "colART_NAZIV2"
        Me.colART_NAZIV2.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV2.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV2.Width = 150
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 66
        '
        'colART_TARIFA
        '
        Me.colART_TARIFA.FieldName = "ART_TARIFA"
        Me.colART_TARIFA.Name = "colART_TARIFA"
        Me.colART_TARIFA.OptionsColumn.AllowEdit = False
        Me.colART_TARIFA.OptionsColumn.AllowFocus = False
        Me.colART_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_TARIFA.Visible = True
        Me.colART_TARIFA.VisibleIndex = 3
        Me.colART_TARIFA.Width = 91
        '
        'colART_VRSTA
        '
        Me.colART_VRSTA.FieldName = "ART_VRSTA"
        Me.colART_VRSTA.Name = "colART_VRSTA"
        Me.colART_VRSTA.OptionsColumn.AllowEdit = False
        Me.colART_VRSTA.OptionsColumn.AllowFocus = False
        Me.colART_VRSTA.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_VRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colCIJENABEZ
        '
        Me.colCIJENABEZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colCIJENABEZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCIJENABEZ.DisplayFormat.FormatString = "n3"
        Me.colCIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCIJENABEZ.FieldName = "CIJENABEZ"
        Me.colCIJENABEZ.Name = "colCIJENABEZ"
        Me.colCIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colCIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colCIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCIJENABEZ.Visible = True
        Me.colCIJENABEZ.VisibleIndex = 4
        Me.colCIJENABEZ.Width = 101
        '
        'colCIJENASA
        '
        Me.colCIJENASA.AppearanceHeader.Options.UseTextOptions = True
        Me.colCIJENASA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCIJENASA.DisplayFormat.FormatString = "n2"
        Me.colCIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCIJENASA.FieldName = "CIJENASA"
        Me.colCIJENASA.Name = "colCIJENASA"
        Me.colCIJENASA.OptionsColumn.AllowEdit = False
        Me.colCIJENASA.OptionsColumn.AllowFocus = False
        Me.colCIJENASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colCIJENASA.Visible = True
        Me.colCIJENASA.VisibleIndex = 5
        Me.colCIJENASA.Width = 108
        '
        'colART_AKTIVNO
        '
        Me.colART_AKTIVNO.FieldName = "ART_AKTIVNO"
        Me.colART_AKTIVNO.Name = "colART_AKTIVNO"
        Me.colART_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colART_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colART_AKTIVNO.Width = 85
        '
        'colMarka
        '
        Me.colMarka.Caption = "tku"
        Me.colMarka.FieldName = "ART_MARKA"
        Me.colMarka.Name = "colMarka"
        Me.colMarka.OptionsColumn.AllowEdit = False
        Me.colMarka.OptionsColumn.AllowFocus = False
        Me.colMarka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_DANITRAJANJA
        '
        Me.colART_DANITRAJANJA.Caption = "Tip"
        Me.colART_DANITRAJANJA.FieldName = "ART_DANITRAJANJA"
        Me.colART_DANITRAJANJA.Name = "colART_DANITRAJANJA"
        Me.colART_DANITRAJANJA.OptionsColumn.AllowEdit = False
        Me.colART_DANITRAJANJA.OptionsColumn.AllowFocus = False
        Me.colART_DANITRAJANJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_POS_PLUKASE
        '
        Me.colART_POS_PLUKASE.Caption = "PLU"
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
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
        Me.lblTIP.Size = New System.Drawing.Size(841, 80)
        Me.lblTIP.TabIndex = 8
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(758, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 9
        '
        'comboOpcije
        '
        Me.comboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOpcije.EnterMoveNextControl = True
        Me.comboOpcije.Location = New System.Drawing.Point(802, 82)
        Me.comboOpcije.Name = "comboOpcije"
        Me.comboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.comboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.comboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.comboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboOpcije.Properties.DropDownRows = 11
        Me.comboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.comboOpcije.TabIndex = 44
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(726, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 49
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(726, 477)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 48
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(726, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 47
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(726, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 46
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(726, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 45
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(38, 48)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(703, 463)
        Me.xTC.TabIndex = 50
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.ceUlaznefakture)
        Me.xTP1.Controls.Add(Me.lblTKU)
        Me.xTP1.Controls.Add(Me.cboTKU)
        Me.xTP1.Controls.Add(Me.btnZamjenaSifre)
        Me.xTP1.Controls.Add(Me.lblHTMLOpis)
        Me.xTP1.Controls.Add(Me.txtHTMLOPIS)
        Me.xTP1.Controls.Add(Me.lblImg)
        Me.xTP1.Controls.Add(Me.imgArtikal)
        Me.xTP1.Controls.Add(Me.ceSaPDV)
        Me.xTP1.Controls.Add(Me.lblSaPDV)
        Me.xTP1.Controls.Add(Me.ceBezPDV)
        Me.xTP1.Controls.Add(Me.lblBezPDV)
        Me.xTP1.Controls.Add(Me.txtJM)
        Me.xTP1.Controls.Add(Me.lblJM)
        Me.xTP1.Controls.Add(Me.lbnKontoPrihoda)
        Me.xTP1.Controls.Add(Me.txtKontoPrihoda)
        Me.xTP1.Controls.Add(Me.lblKontoPrihoda)
        Me.xTP1.Controls.Add(Me.ceAktivno)
        Me.xTP1.Controls.Add(Me.LookupTarifa)
        Me.xTP1.Controls.Add(Me.lblTarifa)
        Me.xTP1.Controls.Add(Me.lblNaziv2)
        Me.xTP1.Controls.Add(Me.txtNaziv)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.Controls.Add(Me.txtSifra)
        Me.xTP1.Controls.Add(Me.lblSifra)
        Me.xTP1.Controls.Add(Me.txtNaziv2)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(701, 438)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'ceUlaznefakture
        '
        Me.ceUlaznefakture.EnterMoveNextControl = True
        Me.ceUlaznefakture.Location = New System.Drawing.Point(153, 410)
        Me.ceUlaznefakture.Name = "ceUlaznefakture"
        Me.ceUlaznefakture.Properties.Caption = "ceUlaznefakture"
        Me.ceUlaznefakture.Size = New System.Drawing.Size(156, 20)
        Me.ceUlaznefakture.TabIndex = 56
        '
        'lblTKU
        '
        Me.lblTKU.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTKU.Appearance.Options.UseFont = True
        Me.lblTKU.Location = New System.Drawing.Point(66, 383)
        Me.lblTKU.Name = "lblTKU"
        Me.lblTKU.Size = New System.Drawing.Size(19, 13)
        Me.lblTKU.TabIndex = 55
        Me.lblTKU.Text = "TKU"
        '
        'cboTKU
        '
        Me.cboTKU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTKU.EnterMoveNextControl = True
        Me.cboTKU.Location = New System.Drawing.Point(155, 380)
        Me.cboTKU.Name = "cboTKU"
        Me.cboTKU.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTKU.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTKU.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTKU.Properties.DropDownRows = 2
        Me.cboTKU.Properties.NullText = ""
        Me.cboTKU.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboTKU.Properties.ShowFooter = False
        Me.cboTKU.Properties.ShowHeader = False
        Me.cboTKU.Size = New System.Drawing.Size(127, 20)
        Me.cboTKU.TabIndex = 20
        '
        'btnZamjenaSifre
        '
        Me.btnZamjenaSifre.Location = New System.Drawing.Point(287, 45)
        Me.btnZamjenaSifre.Name = "btnZamjenaSifre"
        Me.btnZamjenaSifre.Size = New System.Drawing.Size(36, 20)
        Me.btnZamjenaSifre.TabIndex = 53
        Me.btnZamjenaSifre.TabStop = False
        Me.btnZamjenaSifre.Text = "..."
        Me.btnZamjenaSifre.Visible = False
        '
        'lblHTMLOpis
        '
        Me.lblHTMLOpis.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHTMLOpis.Appearance.Options.UseFont = True
        Me.lblHTMLOpis.Location = New System.Drawing.Point(66, 262)
        Me.lblHTMLOpis.Name = "lblHTMLOpis"
        Me.lblHTMLOpis.Size = New System.Drawing.Size(57, 13)
        Me.lblHTMLOpis.TabIndex = 13
        Me.lblHTMLOpis.Text = "lblHTMLOpis"
        '
        'txtHTMLOPIS
        '
        Me.txtHTMLOPIS.EnterMoveNextControl = True
        Me.txtHTMLOPIS.Location = New System.Drawing.Point(155, 255)
        Me.txtHTMLOPIS.Name = "txtHTMLOPIS"
        Me.txtHTMLOPIS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtHTMLOPIS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtHTMLOPIS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHTMLOPIS.Properties.MaxLength = 500
        Me.txtHTMLOPIS.Size = New System.Drawing.Size(126, 20)
        Me.txtHTMLOPIS.TabIndex = 14
        '
        'lblImg
        '
        Me.lblImg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblImg.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblImg.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblImg.Appearance.Options.UseFont = True
        Me.lblImg.Appearance.Options.UseForeColor = True
        Me.lblImg.Location = New System.Drawing.Point(446, 337)
        Me.lblImg.Name = "lblImg"
        Me.lblImg.Size = New System.Drawing.Size(28, 13)
        Me.lblImg.TabIndex = 0
        Me.lblImg.Text = "lblImg"
        '
        'imgArtikal
        '
        Me.imgArtikal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgArtikal.Location = New System.Drawing.Point(446, 217)
        Me.imgArtikal.Name = "imgArtikal"
        Me.imgArtikal.Size = New System.Drawing.Size(127, 114)
        Me.imgArtikal.TabIndex = 0
        '
        'ceSaPDV
        '
        Me.ceSaPDV.EnterMoveNextControl = True
        Me.ceSaPDV.Location = New System.Drawing.Point(155, 329)
        Me.ceSaPDV.Name = "ceSaPDV"
        Me.ceSaPDV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceSaPDV.Properties.Appearance.Options.UseFont = True
        Me.ceSaPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceSaPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceSaPDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceSaPDV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceSaPDV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSaPDV.Properties.EditFormat.FormatString = "n2"
        Me.ceSaPDV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSaPDV.Properties.Mask.EditMask = "n2"
        Me.ceSaPDV.Size = New System.Drawing.Size(126, 20)
        Me.ceSaPDV.TabIndex = 18
        '
        'lblSaPDV
        '
        Me.lblSaPDV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSaPDV.Appearance.Options.UseFont = True
        Me.lblSaPDV.Location = New System.Drawing.Point(66, 332)
        Me.lblSaPDV.Name = "lblSaPDV"
        Me.lblSaPDV.Size = New System.Drawing.Size(41, 13)
        Me.lblSaPDV.TabIndex = 17
        Me.lblSaPDV.Text = "lblSaPDV"
        '
        'ceBezPDV
        '
        Me.ceBezPDV.EnterMoveNextControl = True
        Me.ceBezPDV.Location = New System.Drawing.Point(155, 303)
        Me.ceBezPDV.Name = "ceBezPDV"
        Me.ceBezPDV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceBezPDV.Properties.Appearance.Options.UseFont = True
        Me.ceBezPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBezPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBezPDV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBezPDV.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBezPDV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBezPDV.Properties.EditFormat.FormatString = "n2"
        Me.ceBezPDV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBezPDV.Properties.Mask.EditMask = "n2"
        Me.ceBezPDV.Size = New System.Drawing.Size(126, 20)
        Me.ceBezPDV.TabIndex = 16
        '
        'lblBezPDV
        '
        Me.lblBezPDV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBezPDV.Appearance.Options.UseFont = True
        Me.lblBezPDV.Location = New System.Drawing.Point(66, 306)
        Me.lblBezPDV.Name = "lblBezPDV"
        Me.lblBezPDV.Size = New System.Drawing.Size(46, 13)
        Me.lblBezPDV.TabIndex = 15
        Me.lblBezPDV.Text = "lblBezPDV"
        '
        'txtJM
        '
        Me.txtJM.EnterMoveNextControl = True
        Me.txtJM.Location = New System.Drawing.Point(155, 203)
        Me.txtJM.Name = "txtJM"
        Me.txtJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJM.Properties.MaxLength = 10
        Me.txtJM.Size = New System.Drawing.Size(126, 20)
        Me.txtJM.TabIndex = 10
        '
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(66, 206)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 9
        Me.lblJM.Text = "lblJM"
        '
        'lbnKontoPrihoda
        '
        Me.lbnKontoPrihoda.Location = New System.Drawing.Point(287, 153)
        Me.lbnKontoPrihoda.Name = "lbnKontoPrihoda"
        Me.lbnKontoPrihoda.Size = New System.Drawing.Size(78, 13)
        Me.lbnKontoPrihoda.TabIndex = 8
        Me.lbnKontoPrihoda.Text = "lbnKontoPrihoda"
        '
        'txtKontoPrihoda
        '
        Me.txtKontoPrihoda.EnterMoveNextControl = True
        Me.txtKontoPrihoda.Location = New System.Drawing.Point(155, 150)
        Me.txtKontoPrihoda.Name = "txtKontoPrihoda"
        Me.txtKontoPrihoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPrihoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPrihoda.Properties.MaxLength = 10
        Me.txtKontoPrihoda.Size = New System.Drawing.Size(126, 20)
        Me.txtKontoPrihoda.TabIndex = 7
        '
        'lblKontoPrihoda
        '
        Me.lblKontoPrihoda.Appearance.Options.UseTextOptions = True
        Me.lblKontoPrihoda.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblKontoPrihoda.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblKontoPrihoda.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblKontoPrihoda.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblKontoPrihoda.Location = New System.Drawing.Point(66, 153)
        Me.lblKontoPrihoda.Name = "lblKontoPrihoda"
        Me.lblKontoPrihoda.Size = New System.Drawing.Size(74, 47)
        Me.lblKontoPrihoda.TabIndex = 6
        Me.lblKontoPrihoda.Text = "konto prihoda/troska"
        '
        'ceAktivno
        '
        Me.ceAktivno.EnterMoveNextControl = True
        Me.ceAktivno.Location = New System.Drawing.Point(153, 355)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(156, 20)
        Me.ceAktivno.TabIndex = 19
        '
        'LookupTarifa
        '
        Me.LookupTarifa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookupTarifa.EnterMoveNextControl = True
        Me.LookupTarifa.Location = New System.Drawing.Point(155, 229)
        Me.LookupTarifa.Name = "LookupTarifa"
        Me.LookupTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookupTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookupTarifa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookupTarifa.Properties.DropDownRows = 4
        Me.LookupTarifa.Properties.NullText = ""
        Me.LookupTarifa.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookupTarifa.Properties.ShowFooter = False
        Me.LookupTarifa.Properties.ShowHeader = False
        Me.LookupTarifa.Size = New System.Drawing.Size(127, 20)
        Me.LookupTarifa.TabIndex = 12
        '
        'lblTarifa
        '
        Me.lblTarifa.Location = New System.Drawing.Point(66, 232)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(38, 13)
        Me.lblTarifa.TabIndex = 11
        Me.lblTarifa.Text = "lblTarifa"
        '
        'lblNaziv2
        '
        Me.lblNaziv2.Location = New System.Drawing.Point(66, 102)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Size = New System.Drawing.Size(42, 13)
        Me.lblNaziv2.TabIndex = 4
        Me.lblNaziv2.Text = "lblNaziv2"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(155, 73)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(435, 20)
        Me.txtNaziv.TabIndex = 3
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(66, 76)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 2
        Me.lblNaziv.Text = "lblNaziv"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(155, 45)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(126, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(66, 48)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'txtNaziv2
        '
        Me.txtNaziv2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv2.Location = New System.Drawing.Point(155, 99)
        Me.txtNaziv2.Name = "txtNaziv2"
        Me.txtNaziv2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv2.Properties.MaxLength = 500
        Me.txtNaziv2.Size = New System.Drawing.Size(435, 45)
        Me.txtNaziv2.TabIndex = 5
        '
        'PrintGCControl
        '
        Me.PrintGCControl.ExportOptions.Email.Subject = "Cjenovnik usluga"
        Me.PrintGCControl.ExportOptions.Pdf.DocumentOptions.Title = "Cjenovnik usluga"
        Me.PrintGCControl.ExportOptions.Xls.RawDataMode = True
        Me.PrintGCControl.ExportOptions.Xlsx.RawDataMode = True
        Me.PrintGCControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGCControl
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "arrow_left_16.png")
        Me.imgList.Images.SetKeyName(1, "arrow_right_16.png")
        Me.imgList.Images.SetKeyName(2, "autofit_16.png")
        Me.imgList.Images.SetKeyName(3, "floppy_16.png")
        Me.imgList.Images.SetKeyName(4, "restore_16.png")
        '
        'ceViseStavki
        '
        Me.ceViseStavki.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceViseStavki.EnterMoveNextControl = True
        Me.ceViseStavki.Location = New System.Drawing.Point(726, 116)
        Me.ceViseStavki.Name = "ceViseStavki"
        Me.ceViseStavki.Properties.Caption = "ceViseStavki"
        Me.ceViseStavki.Size = New System.Drawing.Size(96, 20)
        Me.ceViseStavki.TabIndex = 51
        Me.ceViseStavki.Visible = False
        '
        'btnPrenos
        '
        Me.btnPrenos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenos.Location = New System.Drawing.Point(726, 141)
        Me.btnPrenos.Name = "btnPrenos"
        Me.btnPrenos.Size = New System.Drawing.Size(96, 32)
        Me.btnPrenos.TabIndex = 52
        Me.btnPrenos.Text = "btnPrenos"
        Me.btnPrenos.Visible = False
        '
        'SaveFD
        '
        Me.SaveFD.DefaultExt = "sif"
        Me.SaveFD.FileName = "Usluge.sif"
        Me.SaveFD.Filter = "SIF Files (*.sif)|*.sif"
        '
        'OpenFD
        '
        Me.OpenFD.DefaultExt = "sif"
        Me.OpenFD.FileName = "Usluge.sif"
        Me.OpenFD.Filter = "SIF Files (*.sif)|*.sif"
        '
        'FUCjenovnikForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(834, 561)
        Me.Controls.Add(Me.btnPrenos)
        Me.Controls.Add(Me.ceViseStavki)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.comboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.GControl)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(780, 593)
        Me.Name = "FUCjenovnikForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FUCjenovnikForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.ceUlaznefakture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTKU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHTMLOPIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgArtikal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSaPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBezPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoPrihoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGCControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceViseStavki.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colART_USLUGEPRIHOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_OPISKONTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_VRSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents comboOpcije As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LookupTarifa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTarifa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNaziv2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKontoPrihoda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoPrihoda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKontoPrihoda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSaPDV As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblSaPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceBezPDV As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblBezPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents imgArtikal As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblImg As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHTMLOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHTMLOPIS As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents PrintGCControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents ceViseStavki As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnPrenos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZamjenaSifre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents colMarka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTKU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTKU As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ceUlaznefakture As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colART_DANITRAJANJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtNaziv2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents colART_POS_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
End Class
