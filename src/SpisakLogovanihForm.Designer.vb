<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpisakLogovanihForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SpisakLogovanihForm))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFirmaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMachineInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpires = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisiSVE = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 74)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(548, 337)
        Me.GCC.TabIndex = 14
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFirmaID, Me.colUserName, Me.colMachineInfo, Me.colExpires})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colFirmaID
        '
        Me.colFirmaID.FieldName = "FirmaID"
        Me.colFirmaID.Name = "colFirmaID"
        Me.colFirmaID.OptionsColumn.AllowEdit = False
        Me.colFirmaID.OptionsColumn.AllowFocus = False
        Me.colFirmaID.OptionsColumn.FixedWidth = True
        Me.colFirmaID.OptionsColumn.ShowInExpressionEditor = False
        '
        'colUserName
        '
        Me.colUserName.Caption = "UserName"
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsColumn.AllowEdit = False
        Me.colUserName.OptionsColumn.AllowFocus = False
        Me.colUserName.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 0
        Me.colUserName.Width = 139
        '
        'colMachineInfo
        '
        Me.colMachineInfo.Caption = "Machine Info"
        Me.colMachineInfo.FieldName = "MachineInfo"
        Me.colMachineInfo.Name = "colMachineInfo"
        Me.colMachineInfo.OptionsColumn.AllowEdit = False
        Me.colMachineInfo.OptionsColumn.AllowFocus = False
        Me.colMachineInfo.OptionsColumn.ShowInCustomizationForm = False
        Me.colMachineInfo.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMachineInfo.Visible = True
        Me.colMachineInfo.VisibleIndex = 1
        Me.colMachineInfo.Width = 139
        '
        'colExpires
        '
        Me.colExpires.AppearanceCell.Options.UseTextOptions = True
        Me.colExpires.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpires.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpires.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpires.Caption = "Expires"
        Me.colExpires.DisplayFormat.FormatString = "G"
        Me.colExpires.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colExpires.FieldName = "Expires"
        Me.colExpires.GroupFormat.FormatString = "d"
        Me.colExpires.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colExpires.Name = "colExpires"
        Me.colExpires.OptionsColumn.AllowEdit = False
        Me.colExpires.OptionsColumn.AllowFocus = False
        Me.colExpires.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colExpires.Visible = True
        Me.colExpires.VisibleIndex = 2
        Me.colExpires.Width = 128
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTIP.Location = New System.Drawing.Point(12, 12)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.lblTIP.Size = New System.Drawing.Size(548, 56)
        Me.lblTIP.TabIndex = 15
        Me.lblTIP.Text = "lblTIP"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 417)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(91, 35)
        Me.btnOtkazi.TabIndex = 17
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnBrisi.Location = New System.Drawing.Point(469, 417)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(91, 35)
        Me.btnBrisi.TabIndex = 16
        Me.btnBrisi.Text = "btnBrisi"
        '
        'btnBrisiSVE
        '
        Me.btnBrisiSVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisiSVE.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnBrisiSVE.Location = New System.Drawing.Point(372, 417)
        Me.btnBrisiSVE.Name = "btnBrisiSVE"
        Me.btnBrisiSVE.Size = New System.Drawing.Size(91, 35)
        Me.btnBrisiSVE.TabIndex = 18
        Me.btnBrisiSVE.Text = "btnBrisiSVE"
        '
        'SpisakLogovanihForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(572, 464)
        Me.Controls.Add(Me.btnBrisiSVE)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.GCC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IconOptions.Icon = CType(resources.GetObject("SpisakLogovanihForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SpisakLogovanihForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SpisakLogovanihForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFirmaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpires As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMachineInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisiSVE As DevExpress.XtraEditors.SimpleButton
End Class
