<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FaktureOtplatniForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureOtplatniForm))
        Me.GCFaktura = New DevExpress.XtraEditors.GroupControl()
        Me.lblPrimalac = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPDV = New DevExpress.XtraEditors.LabelControl()
        Me.txtPDV = New DevExpress.XtraEditors.TextEdit()
        Me.lblMPV = New DevExpress.XtraEditors.LabelControl()
        Me.txtMPV = New DevExpress.XtraEditors.TextEdit()
        Me.lblVPV = New DevExpress.XtraEditors.LabelControl()
        Me.txtVPV = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatDok = New DevExpress.XtraEditors.TextEdit()
        Me.lblDok = New DevExpress.XtraEditors.LabelControl()
        Me.txtDok = New DevExpress.XtraEditors.TextEdit()
        Me.GCKreiraj = New DevExpress.XtraEditors.GroupControl()
        Me.cmdObrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.cePDVPrvaRata = New DevExpress.XtraEditors.CheckEdit()
        Me.lblDatumPrveRate = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumPrveRate = New DevExpress.XtraEditors.DateEdit()
        Me.lblBrojRata = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojRata = New DevExpress.XtraEditors.TextEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFAO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAO_RBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAO_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAO_RATA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAO_PLACENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRazlika = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GCFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCFaktura.SuspendLayout()
        CType(Me.txtPDV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCKreiraj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCKreiraj.SuspendLayout()
        CType(Me.cePDVPrvaRata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPrveRate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumPrveRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojRata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCFaktura
        '
        Me.GCFaktura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCFaktura.Controls.Add(Me.lblPrimalac)
        Me.GCFaktura.Controls.Add(Me.lblPartner)
        Me.GCFaktura.Controls.Add(Me.lblPDV)
        Me.GCFaktura.Controls.Add(Me.txtPDV)
        Me.GCFaktura.Controls.Add(Me.lblMPV)
        Me.GCFaktura.Controls.Add(Me.txtMPV)
        Me.GCFaktura.Controls.Add(Me.lblVPV)
        Me.GCFaktura.Controls.Add(Me.txtVPV)
        Me.GCFaktura.Controls.Add(Me.lblDatDok)
        Me.GCFaktura.Controls.Add(Me.txtDatDok)
        Me.GCFaktura.Controls.Add(Me.lblDok)
        Me.GCFaktura.Controls.Add(Me.txtDok)
        Me.GCFaktura.Location = New System.Drawing.Point(12, 12)
        Me.GCFaktura.Name = "GCFaktura"
        Me.GCFaktura.Size = New System.Drawing.Size(465, 160)
        Me.GCFaktura.TabIndex = 0
        Me.GCFaktura.Text = "faktura"
        '
        'lblPrimalac
        '
        Me.lblPrimalac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.lblPrimalac.Appearance.Options.UseFont = True
        Me.lblPrimalac.Appearance.Options.UseTextOptions = True
        Me.lblPrimalac.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPrimalac.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPrimalac.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPrimalac.Location = New System.Drawing.Point(256, 75)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.Size = New System.Drawing.Size(191, 75)
        Me.lblPrimalac.TabIndex = 34
        Me.lblPrimalac.Text = "lblPrimalac"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPartner.Appearance.Options.UseFont = True
        Me.lblPartner.Appearance.Options.UseTextOptions = True
        Me.lblPartner.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblPartner.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblPartner.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPartner.Location = New System.Drawing.Point(256, 23)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(191, 46)
        Me.lblPartner.TabIndex = 33
        Me.lblPartner.Text = "lblPartner"
        '
        'lblPDV
        '
        Me.lblPDV.Location = New System.Drawing.Point(10, 130)
        Me.lblPDV.Name = "lblPDV"
        Me.lblPDV.Size = New System.Drawing.Size(29, 13)
        Me.lblPDV.TabIndex = 32
        Me.lblPDV.Text = "lblPDV"
        '
        'txtPDV
        '
        Me.txtPDV.EditValue = ""
        Me.txtPDV.Enabled = False
        Me.txtPDV.EnterMoveNextControl = True
        Me.txtPDV.Location = New System.Drawing.Point(141, 127)
        Me.txtPDV.Name = "txtPDV"
        Me.txtPDV.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtPDV.Properties.Appearance.Options.UseBackColor = True
        Me.txtPDV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPDV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPDV.Properties.MaxLength = 10
        Me.txtPDV.Size = New System.Drawing.Size(100, 20)
        Me.txtPDV.TabIndex = 31
        Me.txtPDV.Tag = "98"
        '
        'lblMPV
        '
        Me.lblMPV.Location = New System.Drawing.Point(10, 104)
        Me.lblMPV.Name = "lblMPV"
        Me.lblMPV.Size = New System.Drawing.Size(30, 13)
        Me.lblMPV.TabIndex = 29
        Me.lblMPV.Text = "lblMPV"
        '
        'txtMPV
        '
        Me.txtMPV.EditValue = ""
        Me.txtMPV.EnterMoveNextControl = True
        Me.txtMPV.Location = New System.Drawing.Point(141, 101)
        Me.txtMPV.Name = "txtMPV"
        Me.txtMPV.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtMPV.Properties.Appearance.Options.UseBackColor = True
        Me.txtMPV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtMPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtMPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMPV.Properties.MaxLength = 10
        Me.txtMPV.Size = New System.Drawing.Size(100, 20)
        Me.txtMPV.TabIndex = 30
        Me.txtMPV.Tag = "98"
        '
        'lblVPV
        '
        Me.lblVPV.Location = New System.Drawing.Point(10, 78)
        Me.lblVPV.Name = "lblVPV"
        Me.lblVPV.Size = New System.Drawing.Size(28, 13)
        Me.lblVPV.TabIndex = 27
        Me.lblVPV.Text = "lblVPV"
        '
        'txtVPV
        '
        Me.txtVPV.EditValue = ""
        Me.txtVPV.Enabled = False
        Me.txtVPV.EnterMoveNextControl = True
        Me.txtVPV.Location = New System.Drawing.Point(141, 75)
        Me.txtVPV.Name = "txtVPV"
        Me.txtVPV.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtVPV.Properties.Appearance.Options.UseBackColor = True
        Me.txtVPV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVPV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVPV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVPV.Properties.MaxLength = 10
        Me.txtVPV.Size = New System.Drawing.Size(100, 20)
        Me.txtVPV.TabIndex = 28
        Me.txtVPV.Tag = "98"
        '
        'lblDatDok
        '
        Me.lblDatDok.Location = New System.Drawing.Point(10, 52)
        Me.lblDatDok.Name = "lblDatDok"
        Me.lblDatDok.Size = New System.Drawing.Size(45, 13)
        Me.lblDatDok.TabIndex = 25
        Me.lblDatDok.Text = "lblDatDok"
        '
        'txtDatDok
        '
        Me.txtDatDok.EditValue = ""
        Me.txtDatDok.Enabled = False
        Me.txtDatDok.EnterMoveNextControl = True
        Me.txtDatDok.Location = New System.Drawing.Point(141, 49)
        Me.txtDatDok.Name = "txtDatDok"
        Me.txtDatDok.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtDatDok.Properties.Appearance.Options.UseBackColor = True
        Me.txtDatDok.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDatDok.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDatDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDatDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDatDok.Properties.MaxLength = 10
        Me.txtDatDok.Size = New System.Drawing.Size(100, 20)
        Me.txtDatDok.TabIndex = 26
        Me.txtDatDok.Tag = "98"
        '
        'lblDok
        '
        Me.lblDok.Location = New System.Drawing.Point(10, 26)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Size = New System.Drawing.Size(28, 13)
        Me.lblDok.TabIndex = 23
        Me.lblDok.Text = "lblDok"
        '
        'txtDok
        '
        Me.txtDok.EditValue = ""
        Me.txtDok.Enabled = False
        Me.txtDok.EnterMoveNextControl = True
        Me.txtDok.Location = New System.Drawing.Point(141, 23)
        Me.txtDok.Name = "txtDok"
        Me.txtDok.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtDok.Properties.Appearance.Options.UseBackColor = True
        Me.txtDok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDok.Properties.MaxLength = 10
        Me.txtDok.Size = New System.Drawing.Size(100, 20)
        Me.txtDok.TabIndex = 24
        Me.txtDok.Tag = "98"
        '
        'GCKreiraj
        '
        Me.GCKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCKreiraj.Controls.Add(Me.cmdObrisi)
        Me.GCKreiraj.Controls.Add(Me.btnKreiraj)
        Me.GCKreiraj.Controls.Add(Me.cePDVPrvaRata)
        Me.GCKreiraj.Controls.Add(Me.lblDatumPrveRate)
        Me.GCKreiraj.Controls.Add(Me.deDatumPrveRate)
        Me.GCKreiraj.Controls.Add(Me.lblBrojRata)
        Me.GCKreiraj.Controls.Add(Me.txtBrojRata)
        Me.GCKreiraj.Location = New System.Drawing.Point(483, 12)
        Me.GCKreiraj.Name = "GCKreiraj"
        Me.GCKreiraj.Size = New System.Drawing.Size(229, 160)
        Me.GCKreiraj.TabIndex = 1
        Me.GCKreiraj.Text = "kreiraj"
        '
        'cmdObrisi
        '
        Me.cmdObrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdObrisi.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cmdObrisi.Appearance.Options.UseFont = True
        Me.cmdObrisi.Location = New System.Drawing.Point(176, 111)
        Me.cmdObrisi.Name = "cmdObrisi"
        Me.cmdObrisi.Size = New System.Drawing.Size(37, 32)
        Me.cmdObrisi.TabIndex = 39
        Me.cmdObrisi.Text = "X"
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(15, 111)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(155, 32)
        Me.btnKreiraj.TabIndex = 38
        Me.btnKreiraj.Text = "btnKreiraj"
        '
        'cePDVPrvaRata
        '
        Me.cePDVPrvaRata.Location = New System.Drawing.Point(31, 82)
        Me.cePDVPrvaRata.Name = "cePDVPrvaRata"
        Me.cePDVPrvaRata.Properties.Caption = "cePDVPrvaRata"
        Me.cePDVPrvaRata.Size = New System.Drawing.Size(182, 20)
        Me.cePDVPrvaRata.TabIndex = 37
        '
        'lblDatumPrveRate
        '
        Me.lblDatumPrveRate.Location = New System.Drawing.Point(15, 56)
        Me.lblDatumPrveRate.Name = "lblDatumPrveRate"
        Me.lblDatumPrveRate.Size = New System.Drawing.Size(86, 13)
        Me.lblDatumPrveRate.TabIndex = 36
        Me.lblDatumPrveRate.Text = "lblDatumPrveRate"
        '
        'deDatumPrveRate
        '
        Me.deDatumPrveRate.EditValue = Nothing
        Me.deDatumPrveRate.EnterMoveNextControl = True
        Me.deDatumPrveRate.Location = New System.Drawing.Point(120, 53)
        Me.deDatumPrveRate.Name = "deDatumPrveRate"
        Me.deDatumPrveRate.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumPrveRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumPrveRate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumPrveRate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumPrveRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumPrveRate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumPrveRate.Properties.Mask.EditMask = ""
        Me.deDatumPrveRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumPrveRate.Size = New System.Drawing.Size(93, 20)
        Me.deDatumPrveRate.TabIndex = 35
        '
        'lblBrojRata
        '
        Me.lblBrojRata.Location = New System.Drawing.Point(15, 30)
        Me.lblBrojRata.Name = "lblBrojRata"
        Me.lblBrojRata.Size = New System.Drawing.Size(52, 13)
        Me.lblBrojRata.TabIndex = 34
        Me.lblBrojRata.Text = "lblBrojRata"
        '
        'txtBrojRata
        '
        Me.txtBrojRata.EditValue = ""
        Me.txtBrojRata.EnterMoveNextControl = True
        Me.txtBrojRata.Location = New System.Drawing.Point(120, 27)
        Me.txtBrojRata.Name = "txtBrojRata"
        Me.txtBrojRata.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtBrojRata.Properties.Appearance.Options.UseBackColor = True
        Me.txtBrojRata.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBrojRata.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBrojRata.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojRata.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojRata.Properties.MaxLength = 10
        Me.txtBrojRata.Size = New System.Drawing.Size(93, 20)
        Me.txtBrojRata.TabIndex = 33
        Me.txtBrojRata.Tag = "98"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(12, 178)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(700, 265)
        Me.GControl.TabIndex = 2
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFAO_ID, Me.colFAO_RBR, Me.colFAO_DATUM, Me.colFAO_RATA, Me.colFAO_PLACENO, Me.colRazlika})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colFAO_ID
        '
        Me.colFAO_ID.Caption = "ID"
        Me.colFAO_ID.FieldName = "FAO_ID"
        Me.colFAO_ID.Name = "colFAO_ID"
        Me.colFAO_ID.OptionsColumn.AllowEdit = False
        Me.colFAO_ID.OptionsColumn.AllowFocus = False
        Me.colFAO_ID.OptionsColumn.FixedWidth = True
        Me.colFAO_ID.Width = 90
        '
        'colFAO_RBR
        '
        Me.colFAO_RBR.AppearanceCell.Options.UseTextOptions = True
        Me.colFAO_RBR.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAO_RBR.AppearanceHeader.Options.UseTextOptions = True
        Me.colFAO_RBR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAO_RBR.Caption = "rbr"
        Me.colFAO_RBR.FieldName = "FAO_RBR"
        Me.colFAO_RBR.Name = "colFAO_RBR"
        Me.colFAO_RBR.OptionsColumn.AllowEdit = False
        Me.colFAO_RBR.OptionsColumn.AllowFocus = False
        Me.colFAO_RBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colFAO_RBR.Visible = True
        Me.colFAO_RBR.VisibleIndex = 0
        Me.colFAO_RBR.Width = 78
        '
        'colFAO_DATUM
        '
        Me.colFAO_DATUM.AppearanceCell.Options.UseTextOptions = True
        Me.colFAO_DATUM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAO_DATUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colFAO_DATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFAO_DATUM.Caption = "datum"
        Me.colFAO_DATUM.DisplayFormat.FormatString = "d"
        Me.colFAO_DATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFAO_DATUM.FieldName = "FAO_DATUM"
        Me.colFAO_DATUM.Name = "colFAO_DATUM"
        Me.colFAO_DATUM.OptionsColumn.AllowEdit = False
        Me.colFAO_DATUM.OptionsColumn.AllowFocus = False
        Me.colFAO_DATUM.OptionsColumn.FixedWidth = True
        Me.colFAO_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colFAO_DATUM.Visible = True
        Me.colFAO_DATUM.VisibleIndex = 1
        Me.colFAO_DATUM.Width = 141
        '
        'colFAO_RATA
        '
        Me.colFAO_RATA.AppearanceCell.Options.UseTextOptions = True
        Me.colFAO_RATA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFAO_RATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colFAO_RATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFAO_RATA.Caption = "rata"
        Me.colFAO_RATA.DisplayFormat.FormatString = "n2"
        Me.colFAO_RATA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFAO_RATA.FieldName = "FAO_RATA"
        Me.colFAO_RATA.Name = "colFAO_RATA"
        Me.colFAO_RATA.OptionsColumn.AllowEdit = False
        Me.colFAO_RATA.OptionsColumn.AllowFocus = False
        Me.colFAO_RATA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colFAO_RATA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "FAO_RATA", "{0:n2}")})
        Me.colFAO_RATA.Visible = True
        Me.colFAO_RATA.VisibleIndex = 2
        Me.colFAO_RATA.Width = 157
        '
        'colFAO_PLACENO
        '
        Me.colFAO_PLACENO.AppearanceCell.Options.UseTextOptions = True
        Me.colFAO_PLACENO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFAO_PLACENO.AppearanceHeader.Options.UseTextOptions = True
        Me.colFAO_PLACENO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFAO_PLACENO.Caption = "placeno"
        Me.colFAO_PLACENO.DisplayFormat.FormatString = "n2"
        Me.colFAO_PLACENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFAO_PLACENO.FieldName = "FAO_PLACENO"
        Me.colFAO_PLACENO.Name = "colFAO_PLACENO"
        Me.colFAO_PLACENO.OptionsColumn.AllowEdit = False
        Me.colFAO_PLACENO.OptionsColumn.AllowFocus = False
        Me.colFAO_PLACENO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colFAO_PLACENO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "FAO_PLACENO", "{0:n2}")})
        Me.colFAO_PLACENO.Visible = True
        Me.colFAO_PLACENO.VisibleIndex = 3
        Me.colFAO_PLACENO.Width = 173
        '
        'colRazlika
        '
        Me.colRazlika.AppearanceCell.Options.UseTextOptions = True
        Me.colRazlika.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRazlika.AppearanceHeader.Options.UseTextOptions = True
        Me.colRazlika.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRazlika.Caption = "ralika"
        Me.colRazlika.DisplayFormat.FormatString = "n2"
        Me.colRazlika.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRazlika.FieldName = "RAZLIKA"
        Me.colRazlika.Name = "colRazlika"
        Me.colRazlika.OptionsColumn.AllowEdit = False
        Me.colRazlika.OptionsColumn.AllowFocus = False
        Me.colRazlika.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRazlika.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RAZLIKA", "{0:n2}")})
        Me.colRazlika.Visible = True
        Me.colRazlika.VisibleIndex = 4
        Me.colRazlika.Width = 149
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(616, 457)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "printaJ"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 457)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(114, 464)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 2
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 42
        '
        'FaktureOtplatniForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(724, 501)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.GCKreiraj)
        Me.Controls.Add(Me.GCFaktura)
        Me.IconOptions.Icon = CType(resources.GetObject("FaktureOtplatniForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaktureOtplatniForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureOtplatniForm"
        CType(Me.GCFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCFaktura.ResumeLayout(False)
        Me.GCFaktura.PerformLayout()
        CType(Me.txtPDV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCKreiraj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCKreiraj.ResumeLayout(False)
        Me.GCKreiraj.PerformLayout()
        CType(Me.cePDVPrvaRata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPrveRate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumPrveRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojRata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCFaktura As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GCKreiraj As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDok As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPDV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMPV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMPV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVPV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVPV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatDok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatDok As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojRata As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojRata As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumPrveRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumPrveRate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cePDVPrvaRata As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFAO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAO_RBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAO_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAO_RATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAO_PLACENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdObrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPrimalac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRazlika As DevExpress.XtraGrid.Columns.GridColumn
End Class
