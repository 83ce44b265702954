<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LyonessManagementForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LyonessManagementForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_ponovoPosalji = New System.Windows.Forms.ToolStripMenuItem()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLYN_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLYN_KARTICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLYN_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLYN_SYNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLYN_SYNC_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLYN_IMEFAJLA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_KASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTORNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBROJORIGINALRACUNA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_BF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_RF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Spin = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(918, 0)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(112, 80)
        Me.PictureEdit1.TabIndex = 2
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
        Me.lblTIP.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(12, 10, 10, 0)
        Me.lblTIP.Size = New System.Drawing.Size(914, 80)
        Me.lblTIP.TabIndex = 3
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
    "ni plan kliknite na Print."
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GCC.Location = New System.Drawing.Point(12, 86)
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(902, 501)
        Me.GCC.TabIndex = 4
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_ponovoPosalji})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(172, 26)
        '
        'cm_ponovoPosalji
        '
        Me.cm_ponovoPosalji.Name = "cm_ponovoPosalji"
        Me.cm_ponovoPosalji.Size = New System.Drawing.Size(171, 22)
        Me.cm_ponovoPosalji.Text = "cm_ponovoPosalji"
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLYN_ID, Me.colLYN_KARTICA, Me.colLYN_DATUM_VRIJEME, Me.colLYN_SYNC, Me.colLYN_SYNC_DATE, Me.colLYN_IMEFAJLA, Me.colRMZ_SKLADISTE, Me.colRMZ_POS_KASA, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colP_NAZIV, Me.colMPV, Me.colSTORNO, Me.colBROJORIGINALRACUNA, Me.colRMZ_BF, Me.colRMZ_RF, Me.colRMZ_ID})
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        Me.gView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gView.OptionsView.ShowAutoFilterRow = True
        Me.gView.OptionsView.ShowGroupPanel = False
        Me.gView.OptionsView.ShowIndicator = False
        '
        'colLYN_ID
        '
        Me.colLYN_ID.FieldName = "LYN_ID"
        Me.colLYN_ID.Name = "colLYN_ID"
        Me.colLYN_ID.OptionsColumn.AllowEdit = False
        Me.colLYN_ID.OptionsColumn.AllowFocus = False
        '
        'colLYN_KARTICA
        '
        Me.colLYN_KARTICA.FieldName = "LYN_KARTICA"
        Me.colLYN_KARTICA.Name = "colLYN_KARTICA"
        Me.colLYN_KARTICA.OptionsColumn.AllowEdit = False
        Me.colLYN_KARTICA.OptionsColumn.AllowFocus = False
        Me.colLYN_KARTICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colLYN_KARTICA.Visible = True
        Me.colLYN_KARTICA.VisibleIndex = 0
        Me.colLYN_KARTICA.Width = 83
        '
        'colLYN_DATUM_VRIJEME
        '
        Me.colLYN_DATUM_VRIJEME.DisplayFormat.FormatString = "d"
        Me.colLYN_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colLYN_DATUM_VRIJEME.FieldName = "LYN_DATUM_VRIJEME"
        Me.colLYN_DATUM_VRIJEME.Name = "colLYN_DATUM_VRIJEME"
        Me.colLYN_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colLYN_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colLYN_DATUM_VRIJEME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colLYN_DATUM_VRIJEME.Visible = True
        Me.colLYN_DATUM_VRIJEME.VisibleIndex = 1
        Me.colLYN_DATUM_VRIJEME.Width = 74
        '
        'colLYN_SYNC
        '
        Me.colLYN_SYNC.FieldName = "LYN_SYNC"
        Me.colLYN_SYNC.Name = "colLYN_SYNC"
        Me.colLYN_SYNC.OptionsColumn.AllowEdit = False
        Me.colLYN_SYNC.OptionsColumn.AllowFocus = False
        Me.colLYN_SYNC.Visible = True
        Me.colLYN_SYNC.VisibleIndex = 2
        Me.colLYN_SYNC.Width = 74
        '
        'colLYN_SYNC_DATE
        '
        Me.colLYN_SYNC_DATE.DisplayFormat.FormatString = "g"
        Me.colLYN_SYNC_DATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colLYN_SYNC_DATE.FieldName = "LYN_SYNC_DATE"
        Me.colLYN_SYNC_DATE.Name = "colLYN_SYNC_DATE"
        Me.colLYN_SYNC_DATE.OptionsColumn.AllowEdit = False
        Me.colLYN_SYNC_DATE.OptionsColumn.AllowFocus = False
        Me.colLYN_SYNC_DATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colLYN_SYNC_DATE.Visible = True
        Me.colLYN_SYNC_DATE.VisibleIndex = 3
        Me.colLYN_SYNC_DATE.Width = 74
        '
        'colLYN_IMEFAJLA
        '
        Me.colLYN_IMEFAJLA.FieldName = "LYN_IMEFAJLA"
        Me.colLYN_IMEFAJLA.Name = "colLYN_IMEFAJLA"
        Me.colLYN_IMEFAJLA.OptionsColumn.AllowEdit = False
        Me.colLYN_IMEFAJLA.OptionsColumn.AllowFocus = False
        Me.colLYN_IMEFAJLA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colLYN_IMEFAJLA.Visible = True
        Me.colLYN_IMEFAJLA.VisibleIndex = 4
        Me.colLYN_IMEFAJLA.Width = 74
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 5
        Me.colRMZ_SKLADISTE.Width = 74
        '
        'colRMZ_POS_KASA
        '
        Me.colRMZ_POS_KASA.FieldName = "RMZ_POS_KASA"
        Me.colRMZ_POS_KASA.Name = "colRMZ_POS_KASA"
        Me.colRMZ_POS_KASA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_KASA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_KASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_POS_KASA.Visible = True
        Me.colRMZ_POS_KASA.VisibleIndex = 6
        Me.colRMZ_POS_KASA.Width = 55
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 7
        Me.colRMZ_DOK.Width = 74
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 8
        Me.colRMZ_DATDOK.Width = 74
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 9
        Me.colP_NAZIV.Width = 74
        '
        'colMPV
        '
        Me.colMPV.DisplayFormat.FormatString = "n2"
        Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        Me.colMPV.OptionsColumn.AllowEdit = False
        Me.colMPV.OptionsColumn.AllowFocus = False
        Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMPV.Visible = True
        Me.colMPV.VisibleIndex = 10
        Me.colMPV.Width = 74
        '
        'colSTORNO
        '
        Me.colSTORNO.FieldName = "STORNO"
        Me.colSTORNO.Name = "colSTORNO"
        Me.colSTORNO.OptionsColumn.AllowEdit = False
        Me.colSTORNO.OptionsColumn.AllowFocus = False
        Me.colSTORNO.Tag = False
        Me.colSTORNO.Visible = True
        Me.colSTORNO.VisibleIndex = 11
        Me.colSTORNO.Width = 74
        '
        'colBROJORIGINALRACUNA
        '
        Me.colBROJORIGINALRACUNA.FieldName = "BROJORIGINALRACUNA"
        Me.colBROJORIGINALRACUNA.Name = "colBROJORIGINALRACUNA"
        Me.colBROJORIGINALRACUNA.OptionsColumn.AllowEdit = False
        Me.colBROJORIGINALRACUNA.OptionsColumn.AllowFocus = False
        Me.colBROJORIGINALRACUNA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_BF
        '
        Me.colRMZ_BF.FieldName = "RMZ_BF"
        Me.colRMZ_BF.Name = "colRMZ_BF"
        Me.colRMZ_BF.OptionsColumn.AllowEdit = False
        Me.colRMZ_BF.OptionsColumn.AllowFocus = False
        Me.colRMZ_BF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_RF
        '
        Me.colRMZ_RF.FieldName = "RMZ_RF"
        Me.colRMZ_RF.Name = "colRMZ_RF"
        Me.colRMZ_RF.OptionsColumn.AllowEdit = False
        Me.colRMZ_RF.OptionsColumn.AllowFocus = False
        Me.colRMZ_RF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "RMZ_ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(924, 555)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(983, 72)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 5
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 7
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Appearance.Options.UseTextOptions = True
        Me.btnExport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnExport.Location = New System.Drawing.Point(924, 517)
        Me.btnExport.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(95, 32)
        Me.btnExport.TabIndex = 8
        Me.btnExport.Text = "salji"
        Me.btnExport.Visible = False
        '
        'SaveFD
        '
        Me.SaveFD.DefaultExt = "xml"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(924, 494)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl1.TabIndex = 9
        Me.LabelControl1.Text = "ReSend:"
        Me.LabelControl1.Visible = False
        '
        'Spin
        '
        Me.Spin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Spin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Spin.Location = New System.Drawing.Point(972, 491)
        Me.Spin.Name = "Spin"
        Me.Spin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Spin.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Spin.Size = New System.Drawing.Size(46, 20)
        Me.Spin.TabIndex = 10
        Me.Spin.Visible = False
        '
        'LyonessManagementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1030, 599)
        Me.Controls.Add(Me.Spin)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.PictureEdit1)
        Me.IconOptions.Icon = CType(resources.GetObject("LyonessManagementForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LyonessManagementForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LyonessManagementForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLYN_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLYN_KARTICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLYN_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLYN_SYNC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLYN_SYNC_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLYN_IMEFAJLA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTORNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_POS_KASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colBROJORIGINALRACUNA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_BF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_RF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Spin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_ponovoPosalji As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
End Class
