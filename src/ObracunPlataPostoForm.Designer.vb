<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ObracunPlataPostoForm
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
        Me.PG = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.f_P_NAZIV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.f_OJ_NAZIV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.f_PLSO_NAZIV = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.f_POSTO = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cmdExit = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.PG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PG
        '
        Me.PG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PG.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.f_P_NAZIV, Me.f_OJ_NAZIV, Me.f_PLSO_NAZIV, Me.f_POSTO})
        Me.PG.Location = New System.Drawing.Point(8, 8)
        Me.PG.Name = "PG"
        Me.PG.OptionsCustomization.AllowFilter = False
        Me.PG.OptionsSelection.MultiSelect = False
        Me.PG.OptionsView.ShowColumnGrandTotalHeader = False
        Me.PG.OptionsView.ShowColumnHeaders = False
        Me.PG.OptionsView.ShowColumnTotals = False
        Me.PG.OptionsView.ShowDataHeaders = False
        Me.PG.OptionsView.ShowFilterHeaders = False
        Me.PG.OptionsView.ShowRowGrandTotalHeader = False
        Me.PG.OptionsView.ShowRowGrandTotals = False
        Me.PG.OptionsView.ShowRowHeaders = False
        Me.PG.OptionsView.ShowRowTotals = False
        Me.PG.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.PG.Size = New System.Drawing.Size(964, 605)
        Me.PG.TabIndex = 68
        '
        'f_P_NAZIV
        '
        Me.f_P_NAZIV.Appearance.Cell.Options.UseTextOptions = True
        Me.f_P_NAZIV.Appearance.Cell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.f_P_NAZIV.Appearance.Header.Options.UseTextOptions = True
        Me.f_P_NAZIV.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.f_P_NAZIV.Appearance.Value.Options.UseTextOptions = True
        Me.f_P_NAZIV.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.f_P_NAZIV.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.f_P_NAZIV.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.f_P_NAZIV.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.f_P_NAZIV.AreaIndex = 0
        Me.f_P_NAZIV.Caption = "radnik ime"
        Me.f_P_NAZIV.FieldName = "P_NAZIV"
        Me.f_P_NAZIV.Name = "f_P_NAZIV"
        Me.f_P_NAZIV.Options.AllowEdit = False
        Me.f_P_NAZIV.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_P_NAZIV.Width = 200
        '
        'f_OJ_NAZIV
        '
        Me.f_OJ_NAZIV.Appearance.Value.Options.UseTextOptions = True
        Me.f_OJ_NAZIV.Appearance.Value.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.f_OJ_NAZIV.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.f_OJ_NAZIV.AreaIndex = 0
        Me.f_OJ_NAZIV.Caption = "obrjed"
        Me.f_OJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.f_OJ_NAZIV.Name = "f_OJ_NAZIV"
        Me.f_OJ_NAZIV.Options.AllowEdit = False
        Me.f_OJ_NAZIV.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_OJ_NAZIV.Width = 84
        '
        'f_PLSO_NAZIV
        '
        Me.f_PLSO_NAZIV.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.f_PLSO_NAZIV.AreaIndex = 1
        Me.f_PLSO_NAZIV.Caption = "osnovica"
        Me.f_PLSO_NAZIV.FieldName = "PLSO_NAZIV"
        Me.f_PLSO_NAZIV.MinWidth = 55
        Me.f_PLSO_NAZIV.Name = "f_PLSO_NAZIV"
        Me.f_PLSO_NAZIV.Options.AllowEdit = False
        Me.f_PLSO_NAZIV.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[False]
        Me.f_PLSO_NAZIV.Options.ReadOnly = True
        Me.f_PLSO_NAZIV.Width = 120
        '
        'f_POSTO
        '
        Me.f_POSTO.Appearance.CellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.f_POSTO.Appearance.CellGrandTotal.Options.UseFont = True
        Me.f_POSTO.Appearance.ValueGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.f_POSTO.Appearance.ValueGrandTotal.Options.UseFont = True
        Me.f_POSTO.Appearance.ValueTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.f_POSTO.Appearance.ValueTotal.Options.UseFont = True
        Me.f_POSTO.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.f_POSTO.AreaIndex = 0
        Me.f_POSTO.Caption = "posto"
        Me.f_POSTO.CellFormat.FormatString = "n2"
        Me.f_POSTO.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.f_POSTO.FieldEdit = Me.RepositoryItemTextEdit1
        Me.f_POSTO.FieldName = "POSTO"
        Me.f_POSTO.MinWidth = 55
        Me.f_POSTO.Name = "f_POSTO"
        Me.f_POSTO.Tag = "0"
        Me.f_POSTO.ValueFormat.FormatString = "n2"
        Me.f_POSTO.ValueFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.f_POSTO.Width = 70
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemTextEdit1.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n2"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'cmdExit
        '
        Me.cmdExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.Appearance.Options.UseTextOptions = True
        Me.cmdExit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Location = New System.Drawing.Point(8, 619)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(96, 32)
        Me.cmdExit.TabIndex = 78
        Me.cmdExit.Text = "exit"
        '
        'cmdSnimi
        '
        Me.cmdSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSnimi.Location = New System.Drawing.Point(876, 619)
        Me.cmdSnimi.Name = "cmdSnimi"
        Me.cmdSnimi.Size = New System.Drawing.Size(96, 32)
        Me.cmdSnimi.TabIndex = 77
        Me.cmdSnimi.Text = "snimi"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(110, 619)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cboOpcije.Properties.DropDownRows = 2
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 79
        '
        'ObracunPlataPostoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdSnimi)
        Me.Controls.Add(Me.PG)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ObracunPlataPostoForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObracunPlataPostoForm"
        CType(Me.PG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PG As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents f_P_NAZIV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_OJ_NAZIV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_PLSO_NAZIV As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents f_POSTO As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents cmdExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
