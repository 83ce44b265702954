<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtraSingle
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
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.cboVrstaUnosa = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVrsta = New DevExpress.XtraEditors.LabelControl()
        Me.lblPotrazuje = New DevExpress.XtraEditors.LabelControl()
        Me.cePotrazuje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopustPos = New DevExpress.XtraEditors.LabelControl()
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCijena = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKol = New DevExpress.XtraEditors.LabelControl()
        Me.seKol = New DevExpress.XtraEditors.SpinEdit()
        Me.lblUsluga = New DevExpress.XtraEditors.LabelControl()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblBoravak = New DevExpress.XtraEditors.LabelControl()
        Me.lblDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.ceDuguje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblNacinPlacanja = New DevExpress.XtraEditors.LabelControl()
        Me.gboNacinPlacanja = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.gboNPView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cocVM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocDM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocNP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtBoravak = New DevExpress.XtraEditors.TextEdit()
        Me.txtUsluga = New DevExpress.XtraEditors.TextEdit()
        Me.lbnBoravak = New DevExpress.XtraEditors.LabelControl()
        Me.lbnUsluga = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimiNastavi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboVrstaUnosa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboNacinPlacanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboNPView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoravak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsluga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 323)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 203
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(666, 323)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 202
        Me.btnSnimi.Text = "btnSnimi"
        '
        'cboVrstaUnosa
        '
        Me.cboVrstaUnosa.EnterMoveNextControl = True
        Me.cboVrstaUnosa.Location = New System.Drawing.Point(166, 284)
        Me.cboVrstaUnosa.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboVrstaUnosa.Name = "cboVrstaUnosa"
        Me.cboVrstaUnosa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaUnosa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaUnosa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaUnosa.Properties.DropDownRows = 2
        Me.cboVrstaUnosa.Properties.NullText = ""
        Me.cboVrstaUnosa.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboVrstaUnosa.Properties.ShowFooter = False
        Me.cboVrstaUnosa.Properties.ShowHeader = False
        Me.cboVrstaUnosa.Size = New System.Drawing.Size(366, 20)
        Me.cboVrstaUnosa.TabIndex = 11
        '
        'lblVrsta
        '
        Me.lblVrsta.Location = New System.Drawing.Point(32, 287)
        Me.lblVrsta.Name = "lblVrsta"
        Me.lblVrsta.Size = New System.Drawing.Size(35, 13)
        Me.lblVrsta.TabIndex = 112
        Me.lblVrsta.Text = "lblVrsta"
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Location = New System.Drawing.Point(32, 210)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Size = New System.Drawing.Size(56, 13)
        Me.lblPotrazuje.TabIndex = 111
        Me.lblPotrazuje.Text = "lblPotrazuje"
        '
        'cePotrazuje
        '
        Me.cePotrazuje.EnterMoveNextControl = True
        Me.cePotrazuje.Location = New System.Drawing.Point(166, 207)
        Me.cePotrazuje.Name = "cePotrazuje"
        Me.cePotrazuje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePotrazuje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePotrazuje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePotrazuje.Properties.DisplayFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.EditFormat.FormatString = "n2"
        Me.cePotrazuje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePotrazuje.Properties.Mask.EditMask = "n2"
        Me.cePotrazuje.Size = New System.Drawing.Size(126, 20)
        Me.cePotrazuje.TabIndex = 8
        '
        'lblPopustPos
        '
        Me.lblPopustPos.Location = New System.Drawing.Point(32, 158)
        Me.lblPopustPos.Name = "lblPopustPos"
        Me.lblPopustPos.Size = New System.Drawing.Size(60, 13)
        Me.lblPopustPos.TabIndex = 110
        Me.lblPopustPos.Text = "lblPopustPos"
        '
        'cePopustPos
        '
        Me.cePopustPos.EnterMoveNextControl = True
        Me.cePopustPos.Location = New System.Drawing.Point(166, 155)
        Me.cePopustPos.Name = "cePopustPos"
        Me.cePopustPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopustPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopustPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopustPos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopustPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.EditFormat.FormatString = "n2"
        Me.cePopustPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.Mask.EditMask = "n2"
        Me.cePopustPos.Size = New System.Drawing.Size(126, 20)
        Me.cePopustPos.TabIndex = 6
        '
        'lblCijena
        '
        Me.lblCijena.Location = New System.Drawing.Point(32, 132)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Size = New System.Drawing.Size(40, 13)
        Me.lblCijena.TabIndex = 109
        Me.lblCijena.Text = "lblCijena"
        '
        'ceCijena
        '
        Me.ceCijena.EnterMoveNextControl = True
        Me.ceCijena.Location = New System.Drawing.Point(166, 129)
        Me.ceCijena.Name = "ceCijena"
        Me.ceCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.EditFormat.FormatString = "n2"
        Me.ceCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.Mask.EditMask = "n2"
        Me.ceCijena.Size = New System.Drawing.Size(126, 20)
        Me.ceCijena.TabIndex = 5
        '
        'lblKol
        '
        Me.lblKol.Location = New System.Drawing.Point(32, 106)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(24, 13)
        Me.lblKol.TabIndex = 108
        Me.lblKol.Text = "lblKol"
        '
        'seKol
        '
        Me.seKol.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.EnterMoveNextControl = True
        Me.seKol.Location = New System.Drawing.Point(166, 103)
        Me.seKol.Name = "seKol"
        Me.seKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seKol.Properties.DisplayFormat.FormatString = "n0"
        Me.seKol.Properties.EditFormat.FormatString = "n0"
        Me.seKol.Properties.Mask.EditMask = "n0"
        Me.seKol.Properties.MaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.seKol.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.Size = New System.Drawing.Size(126, 20)
        Me.seKol.TabIndex = 4
        '
        'lblUsluga
        '
        Me.lblUsluga.Location = New System.Drawing.Point(32, 80)
        Me.lblUsluga.Name = "lblUsluga"
        Me.lblUsluga.Size = New System.Drawing.Size(42, 13)
        Me.lblUsluga.TabIndex = 106
        Me.lblUsluga.Text = "lblUsluga"
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(32, 235)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(31, 13)
        Me.lblOpis.TabIndex = 104
        Me.lblOpis.Text = "lblOpis"
        '
        'txtOpis
        '
        Me.txtOpis.EnterMoveNextControl = True
        Me.txtOpis.Location = New System.Drawing.Point(166, 232)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Properties.MaxLength = 100
        Me.txtOpis.Size = New System.Drawing.Size(366, 20)
        Me.txtOpis.TabIndex = 9
        '
        'lblBoravak
        '
        Me.lblBoravak.Location = New System.Drawing.Point(32, 54)
        Me.lblBoravak.Name = "lblBoravak"
        Me.lblBoravak.Size = New System.Drawing.Size(49, 13)
        Me.lblBoravak.TabIndex = 95
        Me.lblBoravak.Text = "lblBoravak"
        '
        'lblDuguje
        '
        Me.lblDuguje.Location = New System.Drawing.Point(32, 184)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Size = New System.Drawing.Size(44, 13)
        Me.lblDuguje.TabIndex = 94
        Me.lblDuguje.Text = "lblDuguje"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(32, 28)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 93
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(166, 25)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(126, 20)
        Me.deDatum.TabIndex = 1
        '
        'ceDuguje
        '
        Me.ceDuguje.EnterMoveNextControl = True
        Me.ceDuguje.Location = New System.Drawing.Point(166, 181)
        Me.ceDuguje.Name = "ceDuguje"
        Me.ceDuguje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDuguje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDuguje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceDuguje.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDuguje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.EditFormat.FormatString = "n2"
        Me.ceDuguje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.Mask.EditMask = "n2"
        Me.ceDuguje.Size = New System.Drawing.Size(126, 20)
        Me.ceDuguje.TabIndex = 7
        '
        'lblNacinPlacanja
        '
        Me.lblNacinPlacanja.Location = New System.Drawing.Point(32, 261)
        Me.lblNacinPlacanja.Name = "lblNacinPlacanja"
        Me.lblNacinPlacanja.Size = New System.Drawing.Size(76, 13)
        Me.lblNacinPlacanja.TabIndex = 92
        Me.lblNacinPlacanja.Text = "lblNacinPlacanja"
        '
        'gboNacinPlacanja
        '
        Me.gboNacinPlacanja.EnterMoveNextControl = True
        Me.gboNacinPlacanja.Location = New System.Drawing.Point(166, 258)
        Me.gboNacinPlacanja.Name = "gboNacinPlacanja"
        Me.gboNacinPlacanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboNacinPlacanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboNacinPlacanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboNacinPlacanja.Properties.DisplayMember = "DM"
        Me.gboNacinPlacanja.Properties.NullText = ""
        Me.gboNacinPlacanja.Properties.PopupFormSize = New System.Drawing.Size(680, 400)
        Me.gboNacinPlacanja.Properties.ShowFooter = False
        Me.gboNacinPlacanja.Properties.ValueMember = "VM"
        Me.gboNacinPlacanja.Properties.View = Me.gboNPView
        Me.gboNacinPlacanja.Size = New System.Drawing.Size(366, 20)
        Me.gboNacinPlacanja.TabIndex = 10
        '
        'gboNPView
        '
        Me.gboNPView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cocVM, Me.cocDM, Me.cocNP_NAZIV})
        Me.gboNPView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gboNPView.Name = "gboNPView"
        Me.gboNPView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gboNPView.OptionsView.ShowAutoFilterRow = True
        Me.gboNPView.OptionsView.ShowGroupPanel = False
        Me.gboNPView.OptionsView.ShowIndicator = False
        '
        'cocVM
        '
        Me.cocVM.Caption = "GridColumn1"
        Me.cocVM.FieldName = "VM"
        Me.cocVM.Name = "cocVM"
        Me.cocVM.OptionsColumn.AllowEdit = False
        Me.cocVM.OptionsColumn.AllowFocus = False
        Me.cocVM.Visible = True
        Me.cocVM.VisibleIndex = 0
        '
        'cocDM
        '
        Me.cocDM.Caption = "GridColumn2"
        Me.cocDM.FieldName = "DM"
        Me.cocDM.Name = "cocDM"
        Me.cocDM.OptionsColumn.AllowEdit = False
        Me.cocDM.OptionsColumn.AllowFocus = False
        Me.cocDM.Visible = True
        Me.cocDM.VisibleIndex = 1
        '
        'cocNP_NAZIV
        '
        Me.cocNP_NAZIV.Caption = "GridColumn3"
        Me.cocNP_NAZIV.FieldName = "NP_NAZIV"
        Me.cocNP_NAZIV.Name = "cocNP_NAZIV"
        Me.cocNP_NAZIV.OptionsColumn.AllowEdit = False
        Me.cocNP_NAZIV.OptionsColumn.AllowFocus = False
        Me.cocNP_NAZIV.Visible = True
        Me.cocNP_NAZIV.VisibleIndex = 2
        '
        'txtBoravak
        '
        Me.txtBoravak.EnterMoveNextControl = True
        Me.txtBoravak.Location = New System.Drawing.Point(166, 51)
        Me.txtBoravak.Name = "txtBoravak"
        Me.txtBoravak.Properties.MaxLength = 100
        Me.txtBoravak.Size = New System.Drawing.Size(126, 20)
        Me.txtBoravak.TabIndex = 2
        '
        'txtUsluga
        '
        Me.txtUsluga.EnterMoveNextControl = True
        Me.txtUsluga.Location = New System.Drawing.Point(166, 77)
        Me.txtUsluga.Name = "txtUsluga"
        Me.txtUsluga.Properties.MaxLength = 100
        Me.txtUsluga.Size = New System.Drawing.Size(126, 20)
        Me.txtUsluga.TabIndex = 3
        '
        'lbnBoravak
        '
        Me.lbnBoravak.Location = New System.Drawing.Point(298, 54)
        Me.lbnBoravak.Name = "lbnBoravak"
        Me.lbnBoravak.Size = New System.Drawing.Size(53, 13)
        Me.lbnBoravak.TabIndex = 113
        Me.lbnBoravak.Text = "lbnBoravak"
        '
        'lbnUsluga
        '
        Me.lbnUsluga.Location = New System.Drawing.Point(298, 80)
        Me.lbnUsluga.Name = "lbnUsluga"
        Me.lbnUsluga.Size = New System.Drawing.Size(46, 13)
        Me.lbnUsluga.TabIndex = 114
        Me.lbnUsluga.Text = "lbnUsluga"
        '
        'btnSnimiNastavi
        '
        Me.btnSnimiNastavi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiNastavi.Appearance.Options.UseTextOptions = True
        Me.btnSnimiNastavi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimiNastavi.Location = New System.Drawing.Point(504, 323)
        Me.btnSnimiNastavi.Name = "btnSnimiNastavi"
        Me.btnSnimiNastavi.Size = New System.Drawing.Size(146, 32)
        Me.btnSnimiNastavi.TabIndex = 201
        Me.btnSnimiNastavi.Text = "btnSnimiNastavi"
        '
        'ExtraSingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(774, 367)
        Me.Controls.Add(Me.btnSnimiNastavi)
        Me.Controls.Add(Me.lbnUsluga)
        Me.Controls.Add(Me.lbnBoravak)
        Me.Controls.Add(Me.txtUsluga)
        Me.Controls.Add(Me.txtBoravak)
        Me.Controls.Add(Me.cboVrstaUnosa)
        Me.Controls.Add(Me.lblVrsta)
        Me.Controls.Add(Me.lblPotrazuje)
        Me.Controls.Add(Me.cePotrazuje)
        Me.Controls.Add(Me.lblPopustPos)
        Me.Controls.Add(Me.cePopustPos)
        Me.Controls.Add(Me.lblCijena)
        Me.Controls.Add(Me.ceCijena)
        Me.Controls.Add(Me.lblKol)
        Me.Controls.Add(Me.seKol)
        Me.Controls.Add(Me.lblUsluga)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.txtOpis)
        Me.Controls.Add(Me.lblBoravak)
        Me.Controls.Add(Me.lblDuguje)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.ceDuguje)
        Me.Controls.Add(Me.lblNacinPlacanja)
        Me.Controls.Add(Me.gboNacinPlacanja)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExtraSingle"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ExtraSingle"
        CType(Me.cboVrstaUnosa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePotrazuje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboNacinPlacanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboNPView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoravak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsluga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboVrstaUnosa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVrsta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPotrazuje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePotrazuje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopustPos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePopustPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCijena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijena As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seKol As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblUsluga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBoravak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDuguje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ceDuguje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNacinPlacanja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gboNacinPlacanja As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents gboNPView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cocVM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocDM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocNP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtBoravak As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUsluga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnBoravak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnUsluga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSnimiNastavi As DevExpress.XtraEditors.SimpleButton
End Class
