<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NomGrupeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NomGrupeForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKONTOAM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSTOTAK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKONTOISP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKONTORAS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNOM_Aktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatum_vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutStavke = New DevExpress.XtraLayout.LayoutControl()
        Me.cePosto = New DevExpress.XtraEditors.CalcEdit()
        Me.txtKONTO = New DevExpress.XtraEditors.TextEdit()
        Me.txtGRUPA = New DevExpress.XtraEditors.TextEdit()
        Me.txtNAZIV = New DevExpress.XtraEditors.TextEdit()
        Me.txtKONTORAS = New DevExpress.XtraEditors.TextEdit()
        Me.txtKONTOISP = New DevExpress.XtraEditors.TextEdit()
        Me.txtKONTOAM = New DevExpress.XtraEditors.TextEdit()
        Me.ceNOM_Aktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblKONTO = New DevExpress.XtraEditors.LabelControl()
        Me.lblKONTORAS = New DevExpress.XtraEditors.LabelControl()
        Me.lblKONTOAM = New DevExpress.XtraEditors.LabelControl()
        Me.lblKONTOISP = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblPOSTOTAK = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKONTO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGRUPA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNaziv = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKONTORAS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKONTOISP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbnKONTOAM = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ceNOM_Aktivnoitem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKONTOitem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKONTORASitem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKONTOAMitem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblKONTOISPitem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.LayoutStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutStavke.SuspendLayout()
        CType(Me.cePosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKONTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGRUPA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNAZIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKONTORAS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKONTOISP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKONTOAM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNOM_Aktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPOSTOTAK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbnKONTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGRUPA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNaziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbnKONTORAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbnKONTOISP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbnKONTOAM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNOM_Aktivnoitem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKONTOitem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKONTORASitem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKONTOAMitem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKONTOISPitem, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 1
        Me.lblTIP.Text = "lblTIP"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 3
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
        Me.GControl.TabIndex = 12
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGRUPA, Me.colNAZIV, Me.colKONTO, Me.colKONTOAM, Me.colPOSTOTAK, Me.colKONTOISP, Me.colKONTORAS, Me.colNOM_Aktivno, Me.coldatum_vrijeme})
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
        'colGRUPA
        '
        Me.colGRUPA.FieldName = "NG_GRUPA"
        Me.colGRUPA.Name = "colGRUPA"
        Me.colGRUPA.OptionsColumn.AllowEdit = False
        Me.colGRUPA.OptionsColumn.AllowFocus = False
        Me.colGRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGRUPA.Visible = True
        Me.colGRUPA.VisibleIndex = 0
        '
        'colNAZIV
        '
        Me.colNAZIV.FieldName = "NG_NAZIV"
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 1
        '
        'colKONTO
        '
        Me.colKONTO.FieldName = "NG_KONTO"
        Me.colKONTO.Name = "colKONTO"
        Me.colKONTO.OptionsColumn.AllowEdit = False
        Me.colKONTO.OptionsColumn.AllowFocus = False
        Me.colKONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKONTO.Visible = True
        Me.colKONTO.VisibleIndex = 2
        '
        'colKONTOAM
        '
        Me.colKONTOAM.FieldName = "NG_KONTOAM"
        Me.colKONTOAM.Name = "colKONTOAM"
        Me.colKONTOAM.OptionsColumn.AllowEdit = False
        Me.colKONTOAM.OptionsColumn.AllowFocus = False
        Me.colKONTOAM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKONTOAM.Visible = True
        Me.colKONTOAM.VisibleIndex = 3
        '
        'colPOSTOTAK
        '
        Me.colPOSTOTAK.DisplayFormat.FormatString = "N2"
        Me.colPOSTOTAK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPOSTOTAK.FieldName = "NG_POSTOTAK"
        Me.colPOSTOTAK.Name = "colPOSTOTAK"
        Me.colPOSTOTAK.OptionsColumn.AllowEdit = False
        Me.colPOSTOTAK.OptionsColumn.AllowFocus = False
        Me.colPOSTOTAK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSTOTAK.Visible = True
        Me.colPOSTOTAK.VisibleIndex = 4
        '
        'colKONTOISP
        '
        Me.colKONTOISP.FieldName = "NG_KONTOISP"
        Me.colKONTOISP.Name = "colKONTOISP"
        Me.colKONTOISP.OptionsColumn.AllowEdit = False
        Me.colKONTOISP.OptionsColumn.AllowFocus = False
        Me.colKONTOISP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKONTOISP.Visible = True
        Me.colKONTOISP.VisibleIndex = 5
        '
        'colKONTORAS
        '
        Me.colKONTORAS.FieldName = "NG_KONTORAS"
        Me.colKONTORAS.Name = "colKONTORAS"
        Me.colKONTORAS.OptionsColumn.AllowEdit = False
        Me.colKONTORAS.OptionsColumn.AllowFocus = False
        Me.colKONTORAS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKONTORAS.Visible = True
        Me.colKONTORAS.VisibleIndex = 6
        '
        'colNOM_Aktivno
        '
        Me.colNOM_Aktivno.FieldName = "NG_AKTIVNO"
        Me.colNOM_Aktivno.Name = "colNOM_Aktivno"
        Me.colNOM_Aktivno.OptionsColumn.AllowEdit = False
        Me.colNOM_Aktivno.OptionsColumn.AllowFocus = False
        Me.colNOM_Aktivno.Visible = True
        Me.colNOM_Aktivno.VisibleIndex = 7
        '
        'coldatum_vrijeme
        '
        Me.coldatum_vrijeme.FieldName = "NG_DATUM_VRIJEME"
        Me.coldatum_vrijeme.Name = "coldatum_vrijeme"
        Me.coldatum_vrijeme.OptionsColumn.ShowInCustomizationForm = False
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
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 14
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(708, 214)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 15
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.LayoutStavke)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'LayoutStavke
        '
        Me.LayoutStavke.AllowCustomization = False
        Me.LayoutStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutStavke.Controls.Add(Me.cePosto)
        Me.LayoutStavke.Controls.Add(Me.txtKONTO)
        Me.LayoutStavke.Controls.Add(Me.txtGRUPA)
        Me.LayoutStavke.Controls.Add(Me.txtNAZIV)
        Me.LayoutStavke.Controls.Add(Me.txtKONTORAS)
        Me.LayoutStavke.Controls.Add(Me.txtKONTOISP)
        Me.LayoutStavke.Controls.Add(Me.txtKONTOAM)
        Me.LayoutStavke.Controls.Add(Me.ceNOM_Aktivno)
        Me.LayoutStavke.Controls.Add(Me.lblKONTO)
        Me.LayoutStavke.Controls.Add(Me.lblKONTORAS)
        Me.LayoutStavke.Controls.Add(Me.lblKONTOAM)
        Me.LayoutStavke.Controls.Add(Me.lblKONTOISP)
        Me.LayoutStavke.Location = New System.Drawing.Point(35, 8)
        Me.LayoutStavke.Name = "LayoutStavke"
        Me.LayoutStavke.Root = Me.LayoutControlGroup1
        Me.LayoutStavke.Size = New System.Drawing.Size(579, 417)
        Me.LayoutStavke.TabIndex = 34
        '
        'cePosto
        '
        Me.cePosto.EnterMoveNextControl = True
        Me.cePosto.Location = New System.Drawing.Point(12, 272)
        Me.cePosto.Name = "cePosto"
        Me.cePosto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePosto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePosto.Properties.DisplayFormat.FormatString = "N2"
        Me.cePosto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.cePosto.Properties.EditFormat.FormatString = "N2"
        Me.cePosto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.cePosto.Size = New System.Drawing.Size(555, 20)
        Me.cePosto.StyleController = Me.LayoutStavke
        Me.cePosto.TabIndex = 18
        '
        'txtKONTO
        '
        Me.txtKONTO.EditValue = ""
        Me.txtKONTO.EnterMoveNextControl = True
        Me.txtKONTO.Location = New System.Drawing.Point(12, 109)
        Me.txtKONTO.MaximumSize = New System.Drawing.Size(90, 20)
        Me.txtKONTO.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtKONTO.Name = "txtKONTO"
        Me.txtKONTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKONTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKONTO.Properties.MaxLength = 10
        Me.txtKONTO.Size = New System.Drawing.Size(90, 20)
        Me.txtKONTO.StyleController = Me.LayoutStavke
        Me.txtKONTO.TabIndex = 15
        '
        'txtGRUPA
        '
        Me.txtGRUPA.EditValue = ""
        Me.txtGRUPA.EnterMoveNextControl = True
        Me.txtGRUPA.Location = New System.Drawing.Point(12, 28)
        Me.txtGRUPA.Name = "txtGRUPA"
        Me.txtGRUPA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGRUPA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGRUPA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGRUPA.Properties.MaxLength = 3
        Me.txtGRUPA.Size = New System.Drawing.Size(555, 20)
        Me.txtGRUPA.StyleController = Me.LayoutStavke
        Me.txtGRUPA.TabIndex = 11
        '
        'txtNAZIV
        '
        Me.txtNAZIV.EditValue = ""
        Me.txtNAZIV.EnterMoveNextControl = True
        Me.txtNAZIV.Location = New System.Drawing.Point(12, 68)
        Me.txtNAZIV.Name = "txtNAZIV"
        Me.txtNAZIV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNAZIV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNAZIV.Properties.MaxLength = 50
        Me.txtNAZIV.Size = New System.Drawing.Size(555, 20)
        Me.txtNAZIV.StyleController = Me.LayoutStavke
        Me.txtNAZIV.TabIndex = 13
        '
        'txtKONTORAS
        '
        Me.txtKONTORAS.EditValue = ""
        Me.txtKONTORAS.EnterMoveNextControl = True
        Me.txtKONTORAS.Location = New System.Drawing.Point(12, 232)
        Me.txtKONTORAS.MaximumSize = New System.Drawing.Size(90, 20)
        Me.txtKONTORAS.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtKONTORAS.Name = "txtKONTORAS"
        Me.txtKONTORAS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKONTORAS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKONTORAS.Properties.MaxLength = 10
        Me.txtKONTORAS.Size = New System.Drawing.Size(90, 20)
        Me.txtKONTORAS.StyleController = Me.LayoutStavke
        Me.txtKONTORAS.TabIndex = 27
        '
        'txtKONTOISP
        '
        Me.txtKONTOISP.EditValue = ""
        Me.txtKONTOISP.EnterMoveNextControl = True
        Me.txtKONTOISP.Location = New System.Drawing.Point(12, 191)
        Me.txtKONTOISP.MaximumSize = New System.Drawing.Size(90, 20)
        Me.txtKONTOISP.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtKONTOISP.Name = "txtKONTOISP"
        Me.txtKONTOISP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKONTOISP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKONTOISP.Properties.MaxLength = 10
        Me.txtKONTOISP.Size = New System.Drawing.Size(90, 20)
        Me.txtKONTOISP.StyleController = Me.LayoutStavke
        Me.txtKONTOISP.TabIndex = 21
        '
        'txtKONTOAM
        '
        Me.txtKONTOAM.EditValue = ""
        Me.txtKONTOAM.EnterMoveNextControl = True
        Me.txtKONTOAM.Location = New System.Drawing.Point(12, 150)
        Me.txtKONTOAM.MaximumSize = New System.Drawing.Size(90, 20)
        Me.txtKONTOAM.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtKONTOAM.Name = "txtKONTOAM"
        Me.txtKONTOAM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKONTOAM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKONTOAM.Properties.MaxLength = 10
        Me.txtKONTOAM.Size = New System.Drawing.Size(90, 20)
        Me.txtKONTOAM.StyleController = Me.LayoutStavke
        Me.txtKONTOAM.TabIndex = 17
        '
        'ceNOM_Aktivno
        '
        Me.ceNOM_Aktivno.Location = New System.Drawing.Point(12, 296)
        Me.ceNOM_Aktivno.Name = "ceNOM_Aktivno"
        Me.ceNOM_Aktivno.Properties.Caption = "ceNOM_Aktivno"
        Me.ceNOM_Aktivno.Size = New System.Drawing.Size(555, 20)
        Me.ceNOM_Aktivno.StyleController = Me.LayoutStavke
        Me.ceNOM_Aktivno.TabIndex = 27
        '
        'lblKONTO
        '
        Me.lblKONTO.Location = New System.Drawing.Point(12, 92)
        Me.lblKONTO.Name = "lblKONTO"
        Me.lblKONTO.Size = New System.Drawing.Size(45, 13)
        Me.lblKONTO.StyleController = Me.LayoutStavke
        Me.lblKONTO.TabIndex = 14
        Me.lblKONTO.Text = "lblKONTO"
        '
        'lblKONTORAS
        '
        Me.lblKONTORAS.Location = New System.Drawing.Point(12, 215)
        Me.lblKONTORAS.Name = "lblKONTORAS"
        Me.lblKONTORAS.Size = New System.Drawing.Size(65, 13)
        Me.lblKONTORAS.StyleController = Me.LayoutStavke
        Me.lblKONTORAS.TabIndex = 24
        Me.lblKONTORAS.Text = "lblKONTORAS"
        '
        'lblKONTOAM
        '
        Me.lblKONTOAM.Location = New System.Drawing.Point(12, 133)
        Me.lblKONTOAM.Name = "lblKONTOAM"
        Me.lblKONTOAM.Size = New System.Drawing.Size(60, 13)
        Me.lblKONTOAM.StyleController = Me.LayoutStavke
        Me.lblKONTOAM.TabIndex = 16
        Me.lblKONTOAM.Text = "lblKONTOAM"
        '
        'lblKONTOISP
        '
        Me.lblKONTOISP.Location = New System.Drawing.Point(12, 174)
        Me.lblKONTOISP.Name = "lblKONTOISP"
        Me.lblKONTOISP.Size = New System.Drawing.Size(61, 13)
        Me.lblKONTOISP.StyleController = Me.LayoutStavke
        Me.lblKONTOISP.TabIndex = 20
        Me.lblKONTOISP.Text = "lblKONTOISP"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AllowCustomizeChildren = False
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPOSTOTAK, Me.lbnKONTO, Me.lblGRUPA, Me.lblNaziv, Me.lbnKONTORAS, Me.lbnKONTOISP, Me.lbnKONTOAM, Me.ceNOM_Aktivnoitem, Me.lblKONTOitem, Me.lblKONTORASitem, Me.lblKONTOAMitem, Me.lblKONTOISPitem})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(579, 417)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lblPOSTOTAK
        '
        Me.lblPOSTOTAK.Control = Me.cePosto
        Me.lblPOSTOTAK.Location = New System.Drawing.Point(0, 244)
        Me.lblPOSTOTAK.Name = "lblPOSTOTAK"
        Me.lblPOSTOTAK.Size = New System.Drawing.Size(559, 40)
        Me.lblPOSTOTAK.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPOSTOTAK.TextSize = New System.Drawing.Size(63, 13)
        '
        'lbnKONTO
        '
        Me.lbnKONTO.Control = Me.txtKONTO
        Me.lbnKONTO.Location = New System.Drawing.Point(0, 97)
        Me.lbnKONTO.Name = "lbnKONTO"
        Me.lbnKONTO.Size = New System.Drawing.Size(559, 24)
        Me.lbnKONTO.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lbnKONTO.TextLocation = DevExpress.Utils.Locations.Right
        Me.lbnKONTO.TextSize = New System.Drawing.Size(450, 20)
        Me.lbnKONTO.TextToControlDistance = 5
        '
        'lblGRUPA
        '
        Me.lblGRUPA.Control = Me.txtGRUPA
        Me.lblGRUPA.Location = New System.Drawing.Point(0, 0)
        Me.lblGRUPA.Name = "lblGRUPA"
        Me.lblGRUPA.Size = New System.Drawing.Size(559, 40)
        Me.lblGRUPA.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblGRUPA.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblNaziv
        '
        Me.lblNaziv.Control = Me.txtNAZIV
        Me.lblNaziv.Location = New System.Drawing.Point(0, 40)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(559, 40)
        Me.lblNaziv.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblNaziv.TextSize = New System.Drawing.Size(63, 13)
        '
        'lbnKONTORAS
        '
        Me.lbnKONTORAS.Control = Me.txtKONTORAS
        Me.lbnKONTORAS.Location = New System.Drawing.Point(0, 220)
        Me.lbnKONTORAS.Name = "lbnKONTORAS"
        Me.lbnKONTORAS.Size = New System.Drawing.Size(559, 24)
        Me.lbnKONTORAS.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lbnKONTORAS.TextLocation = DevExpress.Utils.Locations.Right
        Me.lbnKONTORAS.TextSize = New System.Drawing.Size(450, 20)
        Me.lbnKONTORAS.TextToControlDistance = 5
        '
        'lbnKONTOISP
        '
        Me.lbnKONTOISP.Control = Me.txtKONTOISP
        Me.lbnKONTOISP.Location = New System.Drawing.Point(0, 179)
        Me.lbnKONTOISP.Name = "lbnKONTOISP"
        Me.lbnKONTOISP.Size = New System.Drawing.Size(559, 24)
        Me.lbnKONTOISP.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lbnKONTOISP.TextLocation = DevExpress.Utils.Locations.Right
        Me.lbnKONTOISP.TextSize = New System.Drawing.Size(450, 20)
        Me.lbnKONTOISP.TextToControlDistance = 5
        '
        'lbnKONTOAM
        '
        Me.lbnKONTOAM.Control = Me.txtKONTOAM
        Me.lbnKONTOAM.Location = New System.Drawing.Point(0, 138)
        Me.lbnKONTOAM.Name = "lbnKONTOAM"
        Me.lbnKONTOAM.Size = New System.Drawing.Size(559, 24)
        Me.lbnKONTOAM.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lbnKONTOAM.TextLocation = DevExpress.Utils.Locations.Right
        Me.lbnKONTOAM.TextSize = New System.Drawing.Size(450, 20)
        Me.lbnKONTOAM.TextToControlDistance = 5
        '
        'ceNOM_Aktivnoitem
        '
        Me.ceNOM_Aktivnoitem.Control = Me.ceNOM_Aktivno
        Me.ceNOM_Aktivnoitem.Location = New System.Drawing.Point(0, 284)
        Me.ceNOM_Aktivnoitem.Name = "ceNOM_Aktivnoitem"
        Me.ceNOM_Aktivnoitem.Size = New System.Drawing.Size(559, 113)
        Me.ceNOM_Aktivnoitem.TextSize = New System.Drawing.Size(0, 0)
        Me.ceNOM_Aktivnoitem.TextVisible = False
        '
        'lblKONTOitem
        '
        Me.lblKONTOitem.Control = Me.lblKONTO
        Me.lblKONTOitem.Location = New System.Drawing.Point(0, 80)
        Me.lblKONTOitem.Name = "lblKONTOitem"
        Me.lblKONTOitem.Size = New System.Drawing.Size(559, 17)
        Me.lblKONTOitem.TextSize = New System.Drawing.Size(0, 0)
        Me.lblKONTOitem.TextVisible = False
        '
        'lblKONTORASitem
        '
        Me.lblKONTORASitem.Control = Me.lblKONTORAS
        Me.lblKONTORASitem.Location = New System.Drawing.Point(0, 203)
        Me.lblKONTORASitem.Name = "lblKONTORASitem"
        Me.lblKONTORASitem.Size = New System.Drawing.Size(559, 17)
        Me.lblKONTORASitem.TextSize = New System.Drawing.Size(0, 0)
        Me.lblKONTORASitem.TextVisible = False
        '
        'lblKONTOAMitem
        '
        Me.lblKONTOAMitem.Control = Me.lblKONTOAM
        Me.lblKONTOAMitem.Location = New System.Drawing.Point(0, 121)
        Me.lblKONTOAMitem.Name = "lblKONTOAMitem"
        Me.lblKONTOAMitem.Size = New System.Drawing.Size(559, 17)
        Me.lblKONTOAMitem.TextSize = New System.Drawing.Size(0, 0)
        Me.lblKONTOAMitem.TextVisible = False
        '
        'lblKONTOISPitem
        '
        Me.lblKONTOISPitem.Control = Me.lblKONTOISP
        Me.lblKONTOISPitem.Location = New System.Drawing.Point(0, 162)
        Me.lblKONTOISPitem.Name = "lblKONTOISPitem"
        Me.lblKONTOISPitem.Size = New System.Drawing.Size(559, 17)
        Me.lblKONTOISPitem.TextSize = New System.Drawing.Size(0, 0)
        Me.lblKONTOISPitem.TextVisible = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 33)
        Me.btnIzlaz.TabIndex = 20
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 477)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 33)
        Me.btnPrintaj.TabIndex = 19
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 33)
        Me.btnBrisi.TabIndex = 18
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 33)
        Me.btnIzmjeni.TabIndex = 17
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 33)
        Me.btnNovi.TabIndex = 16
        Me.btnNovi.Text = "Novi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Nomenklaturne grupe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Nomenklaturne grupe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Nomenklaturne grupe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Nomenklaturne grupe"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Nomenklaturne grupe"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'SaveFD
        '
        Me.SaveFD.DefaultExt = "xml"
        Me.SaveFD.FileName = "NomGrupe.xml"
        Me.SaveFD.Filter = "XML Files (*.xml)|*.xml"
        '
        'OpenFD
        '
        Me.OpenFD.DefaultExt = "xml"
        Me.OpenFD.FileName = "NomGrupe.xml"
        Me.OpenFD.Filter = "XML Files (*.xml)|*.xml"
        '
        'NomGrupeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("NomGrupeForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(760, 520)
        Me.Name = "NomGrupeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NomGrupeForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        CType(Me.LayoutStavke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutStavke.ResumeLayout(False)
        CType(Me.cePosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKONTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGRUPA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNAZIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKONTORAS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKONTOISP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKONTOAM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNOM_Aktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPOSTOTAK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbnKONTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGRUPA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNaziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbnKONTORAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbnKONTOISP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbnKONTOAM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNOM_Aktivnoitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKONTOitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKONTORASitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKONTOAMitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKONTOISPitem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceNOM_Aktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colGRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKONTOAM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSTOTAK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKONTOISP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKONTORAS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOM_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtKONTORAS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKONTORAS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKONTOISP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKONTOISP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKONTOAM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKONTOAM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKONTO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNAZIV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGRUPA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKONTO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cePosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LayoutStavke As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblPOSTOTAK As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbnKONTO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblGRUPA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblNaziv As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbnKONTORAS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbnKONTOISP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbnKONTOAM As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ceNOM_Aktivnoitem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKONTOitem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKONTORASitem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKONTOAMitem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblKONTOISPitem As DevExpress.XtraLayout.LayoutControlItem
End Class
