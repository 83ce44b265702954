<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMKarticeRobeUpitna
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.rgNivoIzvjestaja = New DevExpress.XtraEditors.RadioGroup()
        Me.ceDnevnaObrada = New DevExpress.XtraEditors.CheckEdit()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl()
        Me.gViewGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAGP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvrsta_skladista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCNivo = New DevExpress.XtraEditors.GroupControl()
        Me.GCProizvodjac = New DevExpress.XtraEditors.GroupControl()
        Me.cboVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboProizvodjac = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgProizvodjac = New DevExpress.XtraEditors.RadioGroup()
        Me.chkSvaSkladista = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSamoTekuci = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSvakaPosebno = New DevExpress.XtraEditors.CheckEdit()
        Me.ceSaPredracunima = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.rgNivoIzvjestaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNivo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCNivo.SuspendLayout()
        CType(Me.GCProizvodjac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCProizvodjac.SuspendLayout()
        CType(Me.cboVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProizvodjac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgProizvodjac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSvaSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSamoTekuci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSvakaPosebno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSaPredracunima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 433)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(696, 433)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 10
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'rgNivoIzvjestaja
        '
        Me.rgNivoIzvjestaja.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgNivoIzvjestaja.EditValue = CType(0, Byte)
        Me.rgNivoIzvjestaja.EnterMoveNextControl = True
        Me.rgNivoIzvjestaja.Location = New System.Drawing.Point(5, 18)
        Me.rgNivoIzvjestaja.Name = "rgNivoIzvjestaja"
        Me.rgNivoIzvjestaja.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgNivoIzvjestaja.Properties.Appearance.Options.UseBackColor = True
        Me.rgNivoIzvjestaja.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgNivoIzvjestaja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "kat"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "grp"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "sifrA"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "detaljI")})
        Me.rgNivoIzvjestaja.Size = New System.Drawing.Size(222, 82)
        Me.rgNivoIzvjestaja.TabIndex = 0
        '
        'ceDnevnaObrada
        '
        Me.ceDnevnaObrada.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceDnevnaObrada.EnterMoveNextControl = True
        Me.ceDnevnaObrada.Location = New System.Drawing.Point(9, 403)
        Me.ceDnevnaObrada.Name = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Properties.Caption = "ceDnevnaObrada"
        Me.ceDnevnaObrada.Size = New System.Drawing.Size(177, 20)
        Me.ceDnevnaObrada.TabIndex = 5
        '
        'GCPeriod
        '
        Me.GCPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCPeriod.Controls.Add(Me.cboPeriodi)
        Me.GCPeriod.Controls.Add(Me.deOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblDoDatuma)
        Me.GCPeriod.Controls.Add(Me.deDodatuma)
        Me.GCPeriod.Location = New System.Drawing.Point(11, 296)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(234, 101)
        Me.GCPeriod.TabIndex = 2
        Me.GCPeriod.TabStop = True
        Me.GCPeriod.Text = "GCPeriod"
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(200, 35)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 4
        Me.cboPeriodi.TabStop = False
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(76, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(16, 38)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(16, 64)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(75, 61)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 34, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'GCGrupe
        '
        Me.GCGrupe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGrupe.Location = New System.Drawing.Point(376, 12)
        Me.GCGrupe.MainView = Me.gViewGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(416, 278)
        Me.GCGrupe.TabIndex = 1
        Me.GCGrupe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewGrupe})
        '
        'gViewGrupe
        '
        Me.gViewGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAGP_ID, Me.colAGP_NAZIV, Me.colAGP_KATEGORIJA})
        Me.gViewGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.gViewGrupe.GridControl = Me.GCGrupe
        Me.gViewGrupe.Name = "gViewGrupe"
        Me.gViewGrupe.OptionsBehavior.FocusLeaveOnTab = True
        Me.gViewGrupe.OptionsCustomization.AllowGroup = False
        Me.gViewGrupe.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.gViewGrupe.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewGrupe.OptionsNavigation.UseTabKey = False
        Me.gViewGrupe.OptionsView.ShowAutoFilterRow = True
        Me.gViewGrupe.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewGrupe.OptionsView.ShowGroupPanel = False
        Me.gViewGrupe.OptionsView.ShowIndicator = False
        Me.gViewGrupe.OptionsView.ShowViewCaption = True
        '
        'colAGP_ID
        '
        Me.colAGP_ID.FieldName = "AGP_ID"
        Me.colAGP_ID.Name = "colAGP_ID"
        Me.colAGP_ID.OptionsColumn.AllowEdit = False
        Me.colAGP_ID.OptionsColumn.AllowFocus = False
        Me.colAGP_ID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.colAGP_ID.OptionsColumn.FixedWidth = True
        Me.colAGP_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 0
        Me.colAGP_NAZIV.Width = 213
        '
        'colAGP_KATEGORIJA
        '
        Me.colAGP_KATEGORIJA.FieldName = "AGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.Name = "colAGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowEdit = False
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowFocus = False
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.colAGP_KATEGORIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_KATEGORIJA.Visible = True
        Me.colAGP_KATEGORIJA.VisibleIndex = 1
        Me.colAGP_KATEGORIJA.Width = 143
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(358, 278)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colvrsta_skladista})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.OptionsView.ShowViewCaption = True
        '
        'colSKL_ID
        '
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 0
        Me.colSKL_ID.Width = 50
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 1
        Me.colSKL_NAZIV.Width = 450
        '
        'colvrsta_skladista
        '
        Me.colvrsta_skladista.Caption = "vrsta_skladista"
        Me.colvrsta_skladista.FieldName = "SKL_VRSTA_SKLADISTA"
        Me.colvrsta_skladista.Name = "colvrsta_skladista"
        Me.colvrsta_skladista.OptionsColumn.AllowEdit = False
        Me.colvrsta_skladista.OptionsColumn.AllowFocus = False
        Me.colvrsta_skladista.OptionsColumn.ShowInCustomizationForm = False
        Me.colvrsta_skladista.Width = 74
        '
        'GCNivo
        '
        Me.GCNivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCNivo.Controls.Add(Me.rgNivoIzvjestaja)
        Me.GCNivo.Location = New System.Drawing.Point(257, 297)
        Me.GCNivo.Name = "GCNivo"
        Me.GCNivo.Size = New System.Drawing.Size(232, 100)
        Me.GCNivo.TabIndex = 3
        Me.GCNivo.TabStop = True
        Me.GCNivo.Text = "GCNivo"
        '
        'GCProizvodjac
        '
        Me.GCProizvodjac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCProizvodjac.Controls.Add(Me.cboVN)
        Me.GCProizvodjac.Controls.Add(Me.cboProizvodjac)
        Me.GCProizvodjac.Controls.Add(Me.rgProizvodjac)
        Me.GCProizvodjac.Location = New System.Drawing.Point(502, 297)
        Me.GCProizvodjac.Name = "GCProizvodjac"
        Me.GCProizvodjac.Size = New System.Drawing.Size(290, 100)
        Me.GCProizvodjac.TabIndex = 4
        Me.GCProizvodjac.TabStop = True
        Me.GCProizvodjac.Text = "GCProizvodjac"
        '
        'cboVN
        '
        Me.cboVN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVN.EnterMoveNextControl = True
        Me.cboVN.Location = New System.Drawing.Point(10, 75)
        Me.cboVN.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboVN.Name = "cboVN"
        Me.cboVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVN.Properties.NullText = ""
        Me.cboVN.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboVN.Properties.ShowFooter = False
        Me.cboVN.Properties.ShowHeader = False
        Me.cboVN.Size = New System.Drawing.Size(266, 20)
        Me.cboVN.TabIndex = 10
        '
        'cboProizvodjac
        '
        Me.cboProizvodjac.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboProizvodjac.EnterMoveNextControl = True
        Me.cboProizvodjac.Location = New System.Drawing.Point(10, 52)
        Me.cboProizvodjac.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboProizvodjac.Name = "cboProizvodjac"
        Me.cboProizvodjac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboProizvodjac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboProizvodjac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProizvodjac.Properties.DropDownRows = 20
        Me.cboProizvodjac.Properties.NullText = ""
        Me.cboProizvodjac.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboProizvodjac.Properties.ShowFooter = False
        Me.cboProizvodjac.Properties.ShowHeader = False
        Me.cboProizvodjac.Size = New System.Drawing.Size(266, 20)
        Me.cboProizvodjac.TabIndex = 9
        '
        'rgProizvodjac
        '
        Me.rgProizvodjac.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgProizvodjac.EditValue = CType(0, Byte)
        Me.rgProizvodjac.EnterMoveNextControl = True
        Me.rgProizvodjac.Location = New System.Drawing.Point(5, 18)
        Me.rgProizvodjac.Name = "rgProizvodjac"
        Me.rgProizvodjac.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgProizvodjac.Properties.Appearance.Options.UseBackColor = True
        Me.rgProizvodjac.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgProizvodjac.Properties.Columns = 3
        Me.rgProizvodjac.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "proizvodjac"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "uvoznik"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "dobavljac")})
        Me.rgProizvodjac.Size = New System.Drawing.Size(280, 36)
        Me.rgProizvodjac.TabIndex = 0
        '
        'chkSvaSkladista
        '
        Me.chkSvaSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSvaSkladista.EnterMoveNextControl = True
        Me.chkSvaSkladista.Location = New System.Drawing.Point(255, 403)
        Me.chkSvaSkladista.Name = "chkSvaSkladista"
        Me.chkSvaSkladista.Properties.Caption = "chkSvaSkladista"
        Me.chkSvaSkladista.Size = New System.Drawing.Size(234, 20)
        Me.chkSvaSkladista.TabIndex = 6
        '
        'chkSamoTekuci
        '
        Me.chkSamoTekuci.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSamoTekuci.EnterMoveNextControl = True
        Me.chkSamoTekuci.Location = New System.Drawing.Point(500, 403)
        Me.chkSamoTekuci.Name = "chkSamoTekuci"
        Me.chkSamoTekuci.Properties.Caption = "chkSamoTekuci"
        Me.chkSamoTekuci.Size = New System.Drawing.Size(234, 20)
        Me.chkSamoTekuci.TabIndex = 9
        '
        'chkSvakaPosebno
        '
        Me.chkSvakaPosebno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSvakaPosebno.Enabled = False
        Me.chkSvakaPosebno.EnterMoveNextControl = True
        Me.chkSvakaPosebno.Location = New System.Drawing.Point(255, 428)
        Me.chkSvakaPosebno.Name = "chkSvakaPosebno"
        Me.chkSvakaPosebno.Properties.Caption = "chkSvakaPosebno"
        Me.chkSvakaPosebno.Size = New System.Drawing.Size(234, 20)
        Me.chkSvakaPosebno.TabIndex = 7
        '
        'ceSaPredracunima
        '
        Me.ceSaPredracunima.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceSaPredracunima.Enabled = False
        Me.ceSaPredracunima.EnterMoveNextControl = True
        Me.ceSaPredracunima.Location = New System.Drawing.Point(255, 453)
        Me.ceSaPredracunima.Name = "ceSaPredracunima"
        Me.ceSaPredracunima.Properties.Caption = "ceSaPredracunima"
        Me.ceSaPredracunima.Size = New System.Drawing.Size(234, 20)
        Me.ceSaPredracunima.TabIndex = 8
        '
        'RMKarticeRobeUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(804, 477)
        Me.Controls.Add(Me.ceSaPredracunima)
        Me.Controls.Add(Me.chkSvakaPosebno)
        Me.Controls.Add(Me.chkSamoTekuci)
        Me.Controls.Add(Me.chkSvaSkladista)
        Me.Controls.Add(Me.GCProizvodjac)
        Me.Controls.Add(Me.GCNivo)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.ceDnevnaObrada)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(755, 509)
        Me.Name = "RMKarticeRobeUpitna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMKarticeRobeUpitna"
        CType(Me.rgNivoIzvjestaja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDnevnaObrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNivo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCNivo.ResumeLayout(False)
        CType(Me.GCProizvodjac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCProizvodjac.ResumeLayout(False)
        CType(Me.cboVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProizvodjac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgProizvodjac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSvaSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSamoTekuci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSvakaPosebno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSaPredracunima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rgNivoIzvjestaja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ceDnevnaObrada As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAGP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvrsta_skladista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCNivo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents colAGP_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCProizvodjac As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgProizvodjac As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cboProizvodjac As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkSvaSkladista As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSamoTekuci As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSvakaPosebno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSaPredracunima As DevExpress.XtraEditors.CheckEdit
End Class
