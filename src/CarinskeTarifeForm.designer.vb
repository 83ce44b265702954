<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarinskeTarifeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarinskeTarifeForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCT_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCT_STOPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCT_NACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCT_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCT_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCT_EUPORIJEKLO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCT_POSTOTAKSKARTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceCT_POSTOTAKSKARTA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCT_POSTOTAKSKARTA = New DevExpress.XtraEditors.LabelControl()
        Me.ceEUProrijeklo = New DevExpress.XtraEditors.CheckEdit()
        Me.ceCarinskoEvidentiranje = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCT_JM = New DevExpress.XtraEditors.TextEdit()
        Me.lblCT_JM = New DevExpress.XtraEditors.LabelControl()
        Me.cboNacin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ceCT_STOPA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCT_STOPA = New DevExpress.XtraEditors.LabelControl()
        Me.txtCT_NAZIV = New DevExpress.XtraEditors.TextEdit()
        Me.lblCT_NAZIV = New DevExpress.XtraEditors.LabelControl()
        Me.txtCT_ID = New DevExpress.XtraEditors.TextEdit()
        Me.lblCT_ID = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.ceCT_POSTOTAKSKARTA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceEUProrijeklo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCarinskoEvidentiranje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCT_JM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNacin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCT_STOPA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCT_NAZIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCT_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.Size = New System.Drawing.Size(789, 80)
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
        Me.GControl.Location = New System.Drawing.Point(12, 96)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCT_ID, Me.colCT_NAZIV, Me.colCT_STOPA, Me.colCT_NACIN, Me.colCT_DATUM_VRIJEME, Me.colCT_JM, Me.colCT_EUPORIJEKLO, Me.colCT_POSTOTAKSKARTA})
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
        'colCT_ID
        '
        Me.colCT_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colCT_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCT_ID.Caption = "Tarifa"
        Me.colCT_ID.FieldName = "CT_ID"
        Me.colCT_ID.Name = "colCT_ID"
        Me.colCT_ID.OptionsColumn.AllowEdit = False
        Me.colCT_ID.OptionsColumn.AllowFocus = False
        Me.colCT_ID.OptionsColumn.FixedWidth = True
        Me.colCT_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCT_ID.Visible = True
        Me.colCT_ID.VisibleIndex = 0
        Me.colCT_ID.Width = 108
        '
        'colCT_NAZIV
        '
        Me.colCT_NAZIV.Caption = "Naziv Tarife"
        Me.colCT_NAZIV.FieldName = "CT_NAZIV"
        Me.colCT_NAZIV.Name = "colCT_NAZIV"
        Me.colCT_NAZIV.OptionsColumn.AllowEdit = False
        Me.colCT_NAZIV.OptionsColumn.AllowFocus = False
        Me.colCT_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCT_NAZIV.Visible = True
        Me.colCT_NAZIV.VisibleIndex = 1
        Me.colCT_NAZIV.Width = 442
        '
        'colCT_STOPA
        '
        Me.colCT_STOPA.AppearanceHeader.Options.UseTextOptions = True
        Me.colCT_STOPA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCT_STOPA.Caption = "Posto"
        Me.colCT_STOPA.DisplayFormat.FormatString = "N2"
        Me.colCT_STOPA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCT_STOPA.FieldName = "CT_STOPA"
        Me.colCT_STOPA.Name = "colCT_STOPA"
        Me.colCT_STOPA.OptionsColumn.AllowEdit = False
        Me.colCT_STOPA.OptionsColumn.AllowFocus = False
        Me.colCT_STOPA.OptionsColumn.FixedWidth = True
        Me.colCT_STOPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCT_STOPA.Visible = True
        Me.colCT_STOPA.VisibleIndex = 2
        Me.colCT_STOPA.Width = 98
        '
        'colCT_NACIN
        '
        Me.colCT_NACIN.FieldName = "CT_NACIN"
        Me.colCT_NACIN.Name = "colCT_NACIN"
        Me.colCT_NACIN.OptionsColumn.AllowEdit = False
        Me.colCT_NACIN.OptionsColumn.AllowFocus = False
        '
        'colCT_DATUM_VRIJEME
        '
        Me.colCT_DATUM_VRIJEME.Caption = "datum_vrijeme"
        Me.colCT_DATUM_VRIJEME.FieldName = "CT_DATUM_VRIJEME"
        Me.colCT_DATUM_VRIJEME.Name = "colCT_DATUM_VRIJEME"
        Me.colCT_DATUM_VRIJEME.OptionsColumn.ShowInCustomizationForm = False
        '
        'colCT_JM
        '
        Me.colCT_JM.FieldName = "CT_JM"
        Me.colCT_JM.Name = "colCT_JM"
        Me.colCT_JM.OptionsColumn.AllowEdit = False
        Me.colCT_JM.OptionsColumn.AllowFocus = False
        Me.colCT_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colCT_JM.Visible = True
        Me.colCT_JM.VisibleIndex = 3
        '
        'colCT_EUPORIJEKLO
        '
        Me.colCT_EUPORIJEKLO.FieldName = "CT_EUPORIJEKLO"
        Me.colCT_EUPORIJEKLO.Name = "colCT_EUPORIJEKLO"
        Me.colCT_EUPORIJEKLO.OptionsColumn.AllowEdit = False
        Me.colCT_EUPORIJEKLO.OptionsColumn.AllowFocus = False
        '
        'colCT_POSTOTAKSKARTA
        '
        Me.colCT_POSTOTAKSKARTA.DisplayFormat.FormatString = "n2"
        Me.colCT_POSTOTAKSKARTA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCT_POSTOTAKSKARTA.FieldName = "CT_POSTOTAKSKARTA"
        Me.colCT_POSTOTAKSKARTA.Name = "colCT_POSTOTAKSKARTA"
        Me.colCT_POSTOTAKSKARTA.OptionsColumn.AllowEdit = False
        Me.colCT_POSTOTAKSKARTA.OptionsColumn.AllowFocus = False
        Me.colCT_POSTOTAKSKARTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(72, 119)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 8
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.ceCT_POSTOTAKSKARTA)
        Me.xTP1.Controls.Add(Me.lblCT_POSTOTAKSKARTA)
        Me.xTP1.Controls.Add(Me.ceEUProrijeklo)
        Me.xTP1.Controls.Add(Me.ceCarinskoEvidentiranje)
        Me.xTP1.Controls.Add(Me.txtCT_JM)
        Me.xTP1.Controls.Add(Me.lblCT_JM)
        Me.xTP1.Controls.Add(Me.cboNacin)
        Me.xTP1.Controls.Add(Me.ceCT_STOPA)
        Me.xTP1.Controls.Add(Me.lblCT_STOPA)
        Me.xTP1.Controls.Add(Me.txtCT_NAZIV)
        Me.xTP1.Controls.Add(Me.lblCT_NAZIV)
        Me.xTP1.Controls.Add(Me.txtCT_ID)
        Me.xTP1.Controls.Add(Me.lblCT_ID)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'ceCT_POSTOTAKSKARTA
        '
        Me.ceCT_POSTOTAKSKARTA.EnterMoveNextControl = True
        Me.ceCT_POSTOTAKSKARTA.Location = New System.Drawing.Point(85, 312)
        Me.ceCT_POSTOTAKSKARTA.Name = "ceCT_POSTOTAKSKARTA"
        Me.ceCT_POSTOTAKSKARTA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCT_POSTOTAKSKARTA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCT_POSTOTAKSKARTA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ceCT_POSTOTAKSKARTA.Properties.DisplayFormat.FormatString = "n"
        Me.ceCT_POSTOTAKSKARTA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCT_POSTOTAKSKARTA.Properties.EditFormat.FormatString = "n"
        Me.ceCT_POSTOTAKSKARTA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCT_POSTOTAKSKARTA.Properties.Precision = 2
        Me.ceCT_POSTOTAKSKARTA.Properties.ShowCloseButton = True
        Me.ceCT_POSTOTAKSKARTA.Size = New System.Drawing.Size(127, 20)
        Me.ceCT_POSTOTAKSKARTA.TabIndex = 12
        '
        'lblCT_POSTOTAKSKARTA
        '
        Me.lblCT_POSTOTAKSKARTA.Location = New System.Drawing.Point(85, 293)
        Me.lblCT_POSTOTAKSKARTA.Name = "lblCT_POSTOTAKSKARTA"
        Me.lblCT_POSTOTAKSKARTA.Size = New System.Drawing.Size(121, 13)
        Me.lblCT_POSTOTAKSKARTA.TabIndex = 11
        Me.lblCT_POSTOTAKSKARTA.Text = "lblCT_POSTOTAKSKARTA"
        '
        'ceEUProrijeklo
        '
        Me.ceEUProrijeklo.EnterMoveNextControl = True
        Me.ceEUProrijeklo.Location = New System.Drawing.Point(85, 268)
        Me.ceEUProrijeklo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceEUProrijeklo.Name = "ceEUProrijeklo"
        Me.ceEUProrijeklo.Properties.Caption = "ceEUProrijeklo"
        Me.ceEUProrijeklo.Size = New System.Drawing.Size(354, 20)
        Me.ceEUProrijeklo.TabIndex = 10
        '
        'ceCarinskoEvidentiranje
        '
        Me.ceCarinskoEvidentiranje.EnterMoveNextControl = True
        Me.ceCarinskoEvidentiranje.Location = New System.Drawing.Point(83, 198)
        Me.ceCarinskoEvidentiranje.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ceCarinskoEvidentiranje.Name = "ceCarinskoEvidentiranje"
        Me.ceCarinskoEvidentiranje.Properties.Caption = "ceCarinskoEvidentiranje"
        Me.ceCarinskoEvidentiranje.Size = New System.Drawing.Size(354, 20)
        Me.ceCarinskoEvidentiranje.TabIndex = 7
        '
        'txtCT_JM
        '
        Me.txtCT_JM.EditValue = ""
        Me.txtCT_JM.EnterMoveNextControl = True
        Me.txtCT_JM.Location = New System.Drawing.Point(85, 242)
        Me.txtCT_JM.Name = "txtCT_JM"
        Me.txtCT_JM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCT_JM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCT_JM.Properties.MaxLength = 8
        Me.txtCT_JM.Size = New System.Drawing.Size(126, 20)
        Me.txtCT_JM.TabIndex = 9
        '
        'lblCT_JM
        '
        Me.lblCT_JM.Location = New System.Drawing.Point(85, 223)
        Me.lblCT_JM.Name = "lblCT_JM"
        Me.lblCT_JM.Size = New System.Drawing.Size(42, 13)
        Me.lblCT_JM.TabIndex = 8
        Me.lblCT_JM.Text = "lblCT_JM"
        '
        'cboNacin
        '
        Me.cboNacin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboNacin.EnterMoveNextControl = True
        Me.cboNacin.Location = New System.Drawing.Point(235, 172)
        Me.cboNacin.Name = "cboNacin"
        Me.cboNacin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboNacin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboNacin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cboNacin.Properties.ImmediatePopup = True
        Me.cboNacin.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboNacin.Size = New System.Drawing.Size(159, 20)
        Me.cboNacin.TabIndex = 6
        '
        'ceCT_STOPA
        '
        Me.ceCT_STOPA.EnterMoveNextControl = True
        Me.ceCT_STOPA.Location = New System.Drawing.Point(85, 172)
        Me.ceCT_STOPA.Name = "ceCT_STOPA"
        Me.ceCT_STOPA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCT_STOPA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCT_STOPA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ceCT_STOPA.Properties.DisplayFormat.FormatString = "n"
        Me.ceCT_STOPA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCT_STOPA.Properties.EditFormat.FormatString = "n"
        Me.ceCT_STOPA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCT_STOPA.Properties.Precision = 2
        Me.ceCT_STOPA.Properties.ShowCloseButton = True
        Me.ceCT_STOPA.Size = New System.Drawing.Size(127, 20)
        Me.ceCT_STOPA.TabIndex = 5
        '
        'lblCT_STOPA
        '
        Me.lblCT_STOPA.Location = New System.Drawing.Point(85, 153)
        Me.lblCT_STOPA.Name = "lblCT_STOPA"
        Me.lblCT_STOPA.Size = New System.Drawing.Size(62, 13)
        Me.lblCT_STOPA.TabIndex = 4
        Me.lblCT_STOPA.Text = "lblCT_STOPA"
        '
        'txtCT_NAZIV
        '
        Me.txtCT_NAZIV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCT_NAZIV.EditValue = ""
        Me.txtCT_NAZIV.EnterMoveNextControl = True
        Me.txtCT_NAZIV.Location = New System.Drawing.Point(85, 127)
        Me.txtCT_NAZIV.Name = "txtCT_NAZIV"
        Me.txtCT_NAZIV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCT_NAZIV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCT_NAZIV.Properties.MaxLength = 50
        Me.txtCT_NAZIV.Size = New System.Drawing.Size(380, 20)
        Me.txtCT_NAZIV.TabIndex = 3
        '
        'lblCT_NAZIV
        '
        Me.lblCT_NAZIV.Location = New System.Drawing.Point(85, 108)
        Me.lblCT_NAZIV.Name = "lblCT_NAZIV"
        Me.lblCT_NAZIV.Size = New System.Drawing.Size(59, 13)
        Me.lblCT_NAZIV.TabIndex = 2
        Me.lblCT_NAZIV.Text = "lblCT_NAZIV"
        '
        'txtCT_ID
        '
        Me.txtCT_ID.EditValue = ""
        Me.txtCT_ID.EnterMoveNextControl = True
        Me.txtCT_ID.Location = New System.Drawing.Point(85, 82)
        Me.txtCT_ID.Name = "txtCT_ID"
        Me.txtCT_ID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtCT_ID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCT_ID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCT_ID.Properties.MaxLength = 20
        Me.txtCT_ID.Size = New System.Drawing.Size(126, 20)
        Me.txtCT_ID.TabIndex = 1
        '
        'lblCT_ID
        '
        Me.lblCT_ID.Location = New System.Drawing.Point(85, 63)
        Me.lblCT_ID.Name = "lblCT_ID"
        Me.lblCT_ID.Size = New System.Drawing.Size(40, 13)
        Me.lblCT_ID.TabIndex = 0
        Me.lblCT_ID.Text = "lblCT_ID"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 518)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(676, 478)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 4
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 440)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 3
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 402)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 2
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 364)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 1
        Me.btnNovi.Text = "Novi"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 86)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cboOpcije.Properties.DropDownRows = 5
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 14
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Tarife"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Tarife"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Tarife"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Tarife"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Tarife"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 50, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'CarinskeTarifeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("CarinskeTarifeForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CarinskeTarifeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CarinskeTarifeForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.ceCT_POSTOTAKSKARTA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceEUProrijeklo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCarinskoEvidentiranje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCT_JM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNacin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCT_STOPA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCT_NAZIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCT_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCT_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCT_STOPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCT_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCT_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceCT_STOPA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCT_STOPA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCT_NAZIV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCT_NAZIV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCT_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCT_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cboNacin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colCT_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtCT_JM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCT_JM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCarinskoEvidentiranje As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colCT_EUPORIJEKLO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCT_POSTOTAKSKARTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceCT_POSTOTAKSKARTA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCT_POSTOTAKSKARTA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceEUProrijeklo As DevExpress.XtraEditors.CheckEdit
End Class
