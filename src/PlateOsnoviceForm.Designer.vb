<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateOsnoviceForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlateOsnoviceForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_Veza = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPLOS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_MINULI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_STIM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_STOPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_VEZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLOS_TO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.cbTO = New DevExpress.XtraEditors.CheckEdit()
        Me.txtVeza = New DevExpress.XtraEditors.TextEdit()
        Me.lblVeza = New DevExpress.XtraEditors.LabelControl()
        Me.ceStopa = New DevExpress.XtraEditors.CalcEdit()
        Me.lblStopa = New DevExpress.XtraEditors.LabelControl()
        Me.lblTipObracuna = New DevExpress.XtraEditors.LabelControl()
        Me.cboTipObracuna = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblNacinObracuna = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrsta = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbStimulacija = New DevExpress.XtraEditors.CheckEdit()
        Me.cbMinuli = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent11 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.cbTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVeza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStopa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipObracuna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbStimulacija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMinuli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(764, 80)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" &
    "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(688, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 0
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.ContextMenuStrip = Me.cm
        Me.GCC.Location = New System.Drawing.Point(12, 86)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(633, 432)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Veza})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(120, 26)
        '
        'cm_Veza
        '
        Me.cm_Veza.Name = "cm_Veza"
        Me.cm_Veza.Size = New System.Drawing.Size(119, 22)
        Me.cm_Veza.Text = "cm_Veza"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLOS_ID, Me.colPLOS_NAZIV, Me.colPLOS_VRSTA, Me.colPLOS_MINULI, Me.colPLOS_STIM, Me.colPLOS_TIP, Me.colTIP, Me.colPLOS_STOPA, Me.colPLOS_VEZA, Me.colPLOS_TO})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colPLOS_ID
        '
        Me.colPLOS_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colPLOS_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLOS_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLOS_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLOS_ID.Caption = "ID"
        Me.colPLOS_ID.FieldName = "PLOS_ID"
        Me.colPLOS_ID.Name = "colPLOS_ID"
        Me.colPLOS_ID.OptionsColumn.AllowEdit = False
        Me.colPLOS_ID.OptionsColumn.AllowFocus = False
        Me.colPLOS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLOS_ID.Visible = True
        Me.colPLOS_ID.VisibleIndex = 0
        Me.colPLOS_ID.Width = 40
        '
        'colPLOS_NAZIV
        '
        Me.colPLOS_NAZIV.FieldName = "PLOS_NAZIV"
        Me.colPLOS_NAZIV.Name = "colPLOS_NAZIV"
        Me.colPLOS_NAZIV.OptionsColumn.AllowEdit = False
        Me.colPLOS_NAZIV.OptionsColumn.AllowFocus = False
        Me.colPLOS_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLOS_NAZIV.Visible = True
        Me.colPLOS_NAZIV.VisibleIndex = 1
        Me.colPLOS_NAZIV.Width = 105
        '
        'colPLOS_VRSTA
        '
        Me.colPLOS_VRSTA.AppearanceCell.Options.UseTextOptions = True
        Me.colPLOS_VRSTA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPLOS_VRSTA.FieldName = "PLOS_VRSTA"
        Me.colPLOS_VRSTA.Name = "colPLOS_VRSTA"
        Me.colPLOS_VRSTA.OptionsColumn.AllowEdit = False
        Me.colPLOS_VRSTA.OptionsColumn.AllowFocus = False
        Me.colPLOS_VRSTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLOS_VRSTA.Visible = True
        Me.colPLOS_VRSTA.VisibleIndex = 2
        Me.colPLOS_VRSTA.Width = 105
        '
        'colPLOS_MINULI
        '
        Me.colPLOS_MINULI.AppearanceCell.Options.UseTextOptions = True
        Me.colPLOS_MINULI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLOS_MINULI.FieldName = "PLOS_MINULI"
        Me.colPLOS_MINULI.Name = "colPLOS_MINULI"
        Me.colPLOS_MINULI.OptionsColumn.AllowEdit = False
        Me.colPLOS_MINULI.OptionsColumn.AllowFocus = False
        Me.colPLOS_MINULI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLOS_MINULI.Visible = True
        Me.colPLOS_MINULI.VisibleIndex = 3
        Me.colPLOS_MINULI.Width = 105
        '
        'colPLOS_STIM
        '
        Me.colPLOS_STIM.AppearanceCell.Options.UseTextOptions = True
        Me.colPLOS_STIM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLOS_STIM.FieldName = "PLOS_STIM"
        Me.colPLOS_STIM.Name = "colPLOS_STIM"
        Me.colPLOS_STIM.OptionsColumn.AllowEdit = False
        Me.colPLOS_STIM.OptionsColumn.AllowFocus = False
        Me.colPLOS_STIM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLOS_STIM.Visible = True
        Me.colPLOS_STIM.VisibleIndex = 4
        Me.colPLOS_STIM.Width = 105
        '
        'colPLOS_TIP
        '
        Me.colPLOS_TIP.FieldName = "PLOS_TIP"
        Me.colPLOS_TIP.Name = "colPLOS_TIP"
        Me.colPLOS_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colTIP
        '
        Me.colTIP.FieldName = "TIP"
        Me.colTIP.Name = "colTIP"
        Me.colTIP.OptionsColumn.AllowEdit = False
        Me.colTIP.OptionsColumn.AllowFocus = False
        Me.colTIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colTIP.Visible = True
        Me.colTIP.VisibleIndex = 5
        Me.colTIP.Width = 105
        '
        'colPLOS_STOPA
        '
        Me.colPLOS_STOPA.AppearanceCell.Options.UseTextOptions = True
        Me.colPLOS_STOPA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLOS_STOPA.FieldName = "PLOS_STOPA"
        Me.colPLOS_STOPA.Name = "colPLOS_STOPA"
        Me.colPLOS_STOPA.OptionsColumn.AllowEdit = False
        Me.colPLOS_STOPA.OptionsColumn.AllowFocus = False
        Me.colPLOS_STOPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLOS_VEZA
        '
        Me.colPLOS_VEZA.FieldName = "PLOS_VEZA"
        Me.colPLOS_VEZA.Name = "colPLOS_VEZA"
        Me.colPLOS_VEZA.OptionsColumn.AllowEdit = False
        Me.colPLOS_VEZA.OptionsColumn.AllowFocus = False
        Me.colPLOS_VEZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLOS_VEZA.Visible = True
        Me.colPLOS_VEZA.VisibleIndex = 6
        Me.colPLOS_VEZA.Width = 60
        '
        'colPLOS_TO
        '
        Me.colPLOS_TO.FieldName = "PLOS_TO"
        Me.colPLOS_TO.Name = "colPLOS_TO"
        Me.colPLOS_TO.OptionsColumn.AllowEdit = False
        Me.colPLOS_TO.OptionsColumn.AllowFocus = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(656, 486)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(656, 446)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 5
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(656, 408)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 4
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(656, 370)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 3
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(656, 332)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 2
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(294, 182)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(633, 432)
        Me.xTC.TabIndex = 8
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.cbTO)
        Me.xTP1.Controls.Add(Me.txtVeza)
        Me.xTP1.Controls.Add(Me.lblVeza)
        Me.xTP1.Controls.Add(Me.ceStopa)
        Me.xTP1.Controls.Add(Me.lblStopa)
        Me.xTP1.Controls.Add(Me.lblTipObracuna)
        Me.xTP1.Controls.Add(Me.cboTipObracuna)
        Me.xTP1.Controls.Add(Me.lblNacinObracuna)
        Me.xTP1.Controls.Add(Me.cboVrsta)
        Me.xTP1.Controls.Add(Me.cbStimulacija)
        Me.xTP1.Controls.Add(Me.cbMinuli)
        Me.xTP1.Controls.Add(Me.txtNaziv)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(631, 407)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'cbTO
        '
        Me.cbTO.EnterMoveNextControl = True
        Me.cbTO.Location = New System.Drawing.Point(83, 143)
        Me.cbTO.Name = "cbTO"
        Me.cbTO.Properties.Caption = "cbTO"
        Me.cbTO.Size = New System.Drawing.Size(355, 20)
        Me.cbTO.TabIndex = 4
        '
        'txtVeza
        '
        Me.txtVeza.EditValue = ""
        Me.txtVeza.EnterMoveNextControl = True
        Me.txtVeza.Location = New System.Drawing.Point(83, 360)
        Me.txtVeza.Name = "txtVeza"
        Me.txtVeza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVeza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVeza.Properties.MaxLength = 20
        Me.txtVeza.Size = New System.Drawing.Size(148, 20)
        Me.txtVeza.TabIndex = 12
        '
        'lblVeza
        '
        Me.lblVeza.Location = New System.Drawing.Point(83, 341)
        Me.lblVeza.Name = "lblVeza"
        Me.lblVeza.Size = New System.Drawing.Size(33, 13)
        Me.lblVeza.TabIndex = 11
        Me.lblVeza.Text = "lblVeza"
        '
        'ceStopa
        '
        Me.ceStopa.EnterMoveNextControl = True
        Me.ceStopa.Location = New System.Drawing.Point(83, 303)
        Me.ceStopa.Name = "ceStopa"
        Me.ceStopa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceStopa.Properties.Appearance.Options.UseFont = True
        Me.ceStopa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStopa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStopa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStopa.Properties.DisplayFormat.FormatString = "n2"
        Me.ceStopa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStopa.Properties.EditFormat.FormatString = "n2"
        Me.ceStopa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStopa.Properties.Mask.EditMask = "n2"
        Me.ceStopa.Size = New System.Drawing.Size(148, 20)
        Me.ceStopa.TabIndex = 10
        '
        'lblStopa
        '
        Me.lblStopa.Location = New System.Drawing.Point(83, 284)
        Me.lblStopa.Name = "lblStopa"
        Me.lblStopa.Size = New System.Drawing.Size(38, 13)
        Me.lblStopa.TabIndex = 9
        Me.lblStopa.Text = "lblStopa"
        '
        'lblTipObracuna
        '
        Me.lblTipObracuna.Location = New System.Drawing.Point(83, 234)
        Me.lblTipObracuna.Name = "lblTipObracuna"
        Me.lblTipObracuna.Size = New System.Drawing.Size(71, 13)
        Me.lblTipObracuna.TabIndex = 7
        Me.lblTipObracuna.Text = "lblTipObracuna"
        '
        'cboTipObracuna
        '
        Me.cboTipObracuna.EnterMoveNextControl = True
        Me.cboTipObracuna.Location = New System.Drawing.Point(83, 253)
        Me.cboTipObracuna.Name = "cboTipObracuna"
        Me.cboTipObracuna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTipObracuna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTipObracuna.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipObracuna.Size = New System.Drawing.Size(255, 20)
        Me.cboTipObracuna.TabIndex = 8
        '
        'lblNacinObracuna
        '
        Me.lblNacinObracuna.Location = New System.Drawing.Point(83, 179)
        Me.lblNacinObracuna.Name = "lblNacinObracuna"
        Me.lblNacinObracuna.Size = New System.Drawing.Size(83, 13)
        Me.lblNacinObracuna.TabIndex = 5
        Me.lblNacinObracuna.Text = "lblNacinObracuna"
        '
        'cboVrsta
        '
        Me.cboVrsta.EnterMoveNextControl = True
        Me.cboVrsta.Location = New System.Drawing.Point(83, 198)
        Me.cboVrsta.Name = "cboVrsta"
        Me.cboVrsta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrsta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrsta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrsta.Size = New System.Drawing.Size(255, 20)
        Me.cboVrsta.TabIndex = 6
        '
        'cbStimulacija
        '
        Me.cbStimulacija.EnterMoveNextControl = True
        Me.cbStimulacija.Location = New System.Drawing.Point(81, 109)
        Me.cbStimulacija.Name = "cbStimulacija"
        Me.cbStimulacija.Properties.Caption = "cbStimulacija"
        Me.cbStimulacija.Size = New System.Drawing.Size(355, 20)
        Me.cbStimulacija.TabIndex = 3
        '
        'cbMinuli
        '
        Me.cbMinuli.EnterMoveNextControl = True
        Me.cbMinuli.Location = New System.Drawing.Point(81, 78)
        Me.cbMinuli.Name = "cbMinuli"
        Me.cbMinuli.Properties.Caption = "cbMinuli"
        Me.cbMinuli.Size = New System.Drawing.Size(355, 20)
        Me.cbMinuli.TabIndex = 2
        '
        'txtNaziv
        '
        Me.txtNaziv.EditValue = ""
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(83, 43)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(255, 20)
        Me.txtNaziv.TabIndex = 1
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(83, 24)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 0
        Me.lblNaziv.Text = "lblNaziv"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Plate Osnovice"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Plate Osnovice"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Plate Osnovice"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Plate Osnovice"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Plate Osnovice"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent11})
        '
        'PrintableComponent11
        '
        Me.PrintableComponent11.Component = Me.GCC
        Me.PrintableComponent11.Margins = New System.Drawing.Printing.Margins(70, 40, 40, 40)
        Me.PrintableComponent11.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent11.PrintingSystemBase = Me.PrintGControl
        '
        'PlateOsnoviceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(764, 530)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PlateOsnoviceForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(680, 530)
        Me.Name = "PlateOsnoviceForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateOsnoviceForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.cbTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVeza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStopa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipObracuna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbStimulacija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMinuli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colPLOS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLOS_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLOS_MINULI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLOS_STIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLOS_VRSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblNacinObracuna As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrsta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbStimulacija As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbMinuli As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent11 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents lblTipObracuna As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipObracuna As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colPLOS_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLOS_STOPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblStopa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceStopa As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents colPLOS_VEZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtVeza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVeza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbTO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colPLOS_TO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm As ContextMenuStrip
    Friend WithEvents cm_Veza As ToolStripMenuItem
End Class
