Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PomocniDokumentiRasporedPRI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PomocniDokumentiRasporedPRI))
        Me.lbnPreostalo = New DevExpress.XtraEditors.LabelControl()
        Me.lblPreostalo = New DevExpress.XtraEditors.LabelControl()
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_POS_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.GCArtikalInfo = New DevExpress.XtraGrid.GridControl()
        Me.gvArtikalInfo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTENAZIV2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRASPOLOZIVO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRENOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpSkladista = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCArtikalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvArtikalInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbnPreostalo
        '
        Me.lbnPreostalo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnPreostalo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPreostalo.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbnPreostalo.Appearance.Options.UseFont = True
        Me.lbnPreostalo.Appearance.Options.UseForeColor = True
        Me.lbnPreostalo.Location = New System.Drawing.Point(784, 470)
        Me.lbnPreostalo.Name = "lbnPreostalo"
        Me.lbnPreostalo.Size = New System.Drawing.Size(71, 13)
        Me.lbnPreostalo.TabIndex = 25
        Me.lbnPreostalo.Text = "lbnPreostalo"
        '
        'lblPreostalo
        '
        Me.lblPreostalo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPreostalo.Location = New System.Drawing.Point(723, 470)
        Me.lblPreostalo.Name = "lblPreostalo"
        Me.lblPreostalo.Size = New System.Drawing.Size(55, 13)
        Me.lblPreostalo.TabIndex = 24
        Me.lblPreostalo.Text = "lblPreostalo"
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(12, 38)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(585, 413)
        Me.GCSta.TabIndex = 23
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colAGP_NAZIV, Me.colRMS_ULAZ, Me.colRMS_NC, Me.colRMS_VPC, Me.colRMS_MPC, Me.colART_POS_PLUKASE})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowFooter = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 76
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_KATBR.Visible = True
        Me.colART_KATBR.VisibleIndex = 1
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 76
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Width = 50
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.Caption = "KOLICINA"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        '
        'colRMS_NC
        '
        Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_NC.Caption = "NC"
        Me.colRMS_NC.DisplayFormat.FormatString = "n2"
        Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_NC.Visible = True
        Me.colRMS_NC.VisibleIndex = 4
        Me.colRMS_NC.Width = 44
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.Caption = "CIJENABEZ"
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_VPC.Width = 44
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.Caption = "CIJENASA"
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 5
        Me.colRMS_MPC.Width = 128
        '
        'colART_POS_PLUKASE
        '
        Me.colART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.Name = "colART_POS_PLUKASE"
        Me.colART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colART_POS_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(922, 457)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(216, 32)
        Me.btnSnimi.TabIndex = 22
        Me.btnSnimi.Text = "btnSnimi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 457)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 21
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'GCArtikalInfo
        '
        Me.GCArtikalInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCArtikalInfo.Location = New System.Drawing.Point(603, 12)
        Me.GCArtikalInfo.MainView = Me.gvArtikalInfo
        Me.GCArtikalInfo.Name = "GCArtikalInfo"
        Me.GCArtikalInfo.Size = New System.Drawing.Size(535, 439)
        Me.GCArtikalInfo.TabIndex = 20
        Me.GCArtikalInfo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArtikalInfo})
        '
        'gvArtikalInfo
        '
        Me.gvArtikalInfo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colSKLADISTENAZIV2, Me.colART_SIFRA, Me.colRASPOLOZIVO, Me.colSTANJE, Me.colPRENOS})
        Me.gvArtikalInfo.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvArtikalInfo.GridControl = Me.GCArtikalInfo
        Me.gvArtikalInfo.Name = "gvArtikalInfo"
        Me.gvArtikalInfo.OptionsBehavior.FocusLeaveOnTab = True
        Me.gvArtikalInfo.OptionsCustomization.AllowGroup = False
        Me.gvArtikalInfo.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvArtikalInfo.OptionsFilter.AllowFilterEditor = False
        Me.gvArtikalInfo.OptionsLayout.StoreAppearance = True
        Me.gvArtikalInfo.OptionsNavigation.UseTabKey = False
        Me.gvArtikalInfo.OptionsView.ShowFooter = True
        Me.gvArtikalInfo.OptionsView.ShowGroupPanel = False
        Me.gvArtikalInfo.OptionsView.ShowIndicator = False
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.FieldName = "SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.FixedWidth = True
        Me.colSKLADISTE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSKLADISTENAZIV2
        '
        Me.colSKLADISTENAZIV2.FieldName = "SKLADISTENAZIV"
        Me.colSKLADISTENAZIV2.Name = "colSKLADISTENAZIV2"
        Me.colSKLADISTENAZIV2.OptionsColumn.AllowEdit = False
        Me.colSKLADISTENAZIV2.OptionsColumn.AllowFocus = False
        Me.colSKLADISTENAZIV2.Visible = True
        Me.colSKLADISTENAZIV2.VisibleIndex = 0
        Me.colSKLADISTENAZIV2.Width = 90
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 1
        Me.colART_SIFRA.Width = 87
        '
        'colRASPOLOZIVO
        '
        Me.colRASPOLOZIVO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRASPOLOZIVO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n2"
        Me.colRASPOLOZIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRASPOLOZIVO.FieldName = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.Name = "colRASPOLOZIVO"
        Me.colRASPOLOZIVO.OptionsColumn.AllowEdit = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowFocus = False
        Me.colRASPOLOZIVO.OptionsFilter.AllowAutoFilter = False
        Me.colRASPOLOZIVO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RASPOLOZIVO", "{0:n2}", CType(0, Decimal))})
        Me.colRASPOLOZIVO.Visible = True
        Me.colRASPOLOZIVO.VisibleIndex = 2
        Me.colRASPOLOZIVO.Width = 70
        '
        'colSTANJE
        '
        Me.colSTANJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSTANJE.DisplayFormat.FormatString = "n2"
        Me.colSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTANJE.FieldName = "STANJE"
        Me.colSTANJE.Name = "colSTANJE"
        Me.colSTANJE.OptionsColumn.AllowEdit = False
        Me.colSTANJE.OptionsColumn.AllowFocus = False
        Me.colSTANJE.OptionsFilter.AllowAutoFilter = False
        Me.colSTANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "STANJE", "{0:n2}", CType(0, Decimal))})
        Me.colSTANJE.Visible = True
        Me.colSTANJE.VisibleIndex = 3
        Me.colSTANJE.Width = 70
        '
        'colPRENOS
        '
        Me.colPRENOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRENOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPRENOS.DisplayFormat.FormatString = "n2"
        Me.colPRENOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRENOS.FieldName = "PRENOS"
        Me.colPRENOS.Name = "colPRENOS"
        Me.colPRENOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PRENOS", "{0:n2}", CType(0, Decimal))})
        Me.colPRENOS.Visible = True
        Me.colPRENOS.VisibleIndex = 4
        '
        'LookUpSkladista
        '
        Me.LookUpSkladista.EnterMoveNextControl = True
        Me.LookUpSkladista.Location = New System.Drawing.Point(79, 12)
        Me.LookUpSkladista.Name = "LookUpSkladista"
        Me.LookUpSkladista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladista.Properties.DropDownRows = 10
        Me.LookUpSkladista.Properties.NullText = ""
        Me.LookUpSkladista.Properties.ShowFooter = False
        Me.LookUpSkladista.Properties.ShowHeader = False
        Me.LookUpSkladista.Size = New System.Drawing.Size(256, 20)
        Me.LookUpSkladista.TabIndex = 27
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(12, 15)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 26
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'PomocniDokumentiRasporedPRI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 501)
        Me.Controls.Add(Me.LookUpSkladista)
        Me.Controls.Add(Me.lblSkladiste)
        Me.Controls.Add(Me.lbnPreostalo)
        Me.Controls.Add(Me.lblPreostalo)
        Me.Controls.Add(Me.GCSta)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCArtikalInfo)
        Me.IconOptions.Icon = CType(resources.GetObject("PomocniDokumentiRasporedPRI.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PomocniDokumentiRasporedPRI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PomocniDokumentiRasporedPRI"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCArtikalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvArtikalInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbnPreostalo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPreostalo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCArtikalInfo As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvArtikalInfo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKLADISTENAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRASPOLOZIVO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRENOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LookUpSkladista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colART_POS_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
End Class
