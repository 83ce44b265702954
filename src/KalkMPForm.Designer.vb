<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KalkMPForm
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_OSNOVICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_ZAV_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_MAR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMP_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ceSvi = New DevExpress.XtraEditors.CheckEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.RGOsnovica = New DevExpress.XtraEditors.RadioGroup()
        Me.btnPonisti = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSvi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RGOsnovica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'GControl.EmbeddedNavigator
        '
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(11, 51)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(760, 336)
        Me.GControl.TabIndex = 1
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKL_ID, Me.colSKL_NAZIV, Me.colKMP_OSNOVICA, Me.colKMP_ZAV_POSTO, Me.colKMP_MAR_POSTO, Me.colKMP_VPC, Me.colKMP_POREZ, Me.colKMP_MPC, Me.colSKC_CIJENASA, Me.colFFLAG})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.EnterMoveNextColumn = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSKL_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSKL_ID
        '
        Me.colSKL_ID.Caption = "sklid"
        Me.colSKL_ID.FieldName = "SKL_ID"
        Me.colSKL_ID.Name = "colSKL_ID"
        Me.colSKL_ID.OptionsColumn.AllowEdit = False
        Me.colSKL_ID.OptionsColumn.AllowFocus = False
        Me.colSKL_ID.OptionsColumn.FixedWidth = True
        Me.colSKL_ID.Visible = True
        Me.colSKL_ID.VisibleIndex = 0
        Me.colSKL_ID.Width = 60
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.Caption = "skladiste"
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 1
        Me.colSKL_NAZIV.Width = 153
        '
        'colKMP_OSNOVICA
        '
        Me.colKMP_OSNOVICA.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_OSNOVICA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_OSNOVICA.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_OSNOVICA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_OSNOVICA.Caption = "osnovica"
        Me.colKMP_OSNOVICA.DisplayFormat.FormatString = "n6"
        Me.colKMP_OSNOVICA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_OSNOVICA.FieldName = "KMP_OSNOVICA"
        Me.colKMP_OSNOVICA.Name = "colKMP_OSNOVICA"
        Me.colKMP_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colKMP_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colKMP_OSNOVICA.Visible = True
        Me.colKMP_OSNOVICA.VisibleIndex = 2
        Me.colKMP_OSNOVICA.Width = 65
        '
        'colKMP_ZAV_POSTO
        '
        Me.colKMP_ZAV_POSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_ZAV_POSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_ZAV_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_ZAV_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_ZAV_POSTO.Caption = "zav posto"
        Me.colKMP_ZAV_POSTO.DisplayFormat.FormatString = "n2"
        Me.colKMP_ZAV_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_ZAV_POSTO.FieldName = "KMP_ZAV_POSTO"
        Me.colKMP_ZAV_POSTO.Name = "colKMP_ZAV_POSTO"
        Me.colKMP_ZAV_POSTO.Visible = True
        Me.colKMP_ZAV_POSTO.VisibleIndex = 3
        Me.colKMP_ZAV_POSTO.Width = 66
        '
        'colKMP_MAR_POSTO
        '
        Me.colKMP_MAR_POSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_MAR_POSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MAR_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_MAR_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MAR_POSTO.Caption = "mar posto"
        Me.colKMP_MAR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colKMP_MAR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_MAR_POSTO.FieldName = "KMP_MAR_POSTO"
        Me.colKMP_MAR_POSTO.Name = "colKMP_MAR_POSTO"
        Me.colKMP_MAR_POSTO.Visible = True
        Me.colKMP_MAR_POSTO.VisibleIndex = 4
        Me.colKMP_MAR_POSTO.Width = 67
        '
        'colKMP_VPC
        '
        Me.colKMP_VPC.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_VPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_VPC.Caption = "vpc"
        Me.colKMP_VPC.DisplayFormat.FormatString = "n6"
        Me.colKMP_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_VPC.FieldName = "KMP_VPC"
        Me.colKMP_VPC.Name = "colKMP_VPC"
        Me.colKMP_VPC.OptionsColumn.AllowEdit = False
        Me.colKMP_VPC.OptionsColumn.AllowFocus = False
        Me.colKMP_VPC.OptionsColumn.ShowInCustomizationForm = False
        Me.colKMP_VPC.Visible = True
        Me.colKMP_VPC.VisibleIndex = 5
        Me.colKMP_VPC.Width = 67
        '
        'colKMP_POREZ
        '
        Me.colKMP_POREZ.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_POREZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_POREZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_POREZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_POREZ.Caption = "porez"
        Me.colKMP_POREZ.DisplayFormat.FormatString = "n10"
        Me.colKMP_POREZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_POREZ.FieldName = "KMP_POREZ"
        Me.colKMP_POREZ.Name = "colKMP_POREZ"
        Me.colKMP_POREZ.OptionsColumn.AllowEdit = False
        Me.colKMP_POREZ.OptionsColumn.AllowFocus = False
        Me.colKMP_POREZ.OptionsColumn.ShowInCustomizationForm = False
        Me.colKMP_POREZ.Visible = True
        Me.colKMP_POREZ.VisibleIndex = 6
        Me.colKMP_POREZ.Width = 67
        '
        'colKMP_MPC
        '
        Me.colKMP_MPC.AppearanceCell.Options.UseTextOptions = True
        Me.colKMP_MPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colKMP_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKMP_MPC.Caption = "mpc"
        Me.colKMP_MPC.DisplayFormat.FormatString = "n2"
        Me.colKMP_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMP_MPC.FieldName = "KMP_MPC"
        Me.colKMP_MPC.Name = "colKMP_MPC"
        Me.colKMP_MPC.Visible = True
        Me.colKMP_MPC.VisibleIndex = 7
        Me.colKMP_MPC.Width = 65
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.AppearanceCell.Options.UseTextOptions = True
        Me.colSKC_CIJENASA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENASA.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_CIJENASA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSKC_CIJENASA.Caption = "cije cjen"
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA.Visible = True
        Me.colSKC_CIJENASA.VisibleIndex = 8
        Me.colSKC_CIJENASA.Width = 71
        '
        'colFFLAG
        '
        Me.colFFLAG.AppearanceCell.Options.UseTextOptions = True
        Me.colFFLAG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFFLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colFFLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFFLAG.Caption = "flag"
        Me.colFFLAG.FieldName = "FFLAG"
        Me.colFFLAG.Name = "colFFLAG"
        Me.colFFLAG.OptionsColumn.AllowEdit = False
        Me.colFFLAG.OptionsColumn.AllowFocus = False
        Me.colFFLAG.Visible = True
        Me.colFFLAG.VisibleIndex = 9
        Me.colFFLAG.Width = 40
        '
        'ceSvi
        '
        Me.ceSvi.Location = New System.Drawing.Point(9, 12)
        Me.ceSvi.Name = "ceSvi"
        Me.ceSvi.Properties.Caption = "ceSvi"
        Me.ceSvi.Size = New System.Drawing.Size(323, 19)
        Me.ceSvi.TabIndex = 0
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(11, 398)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(674, 398)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "btnSnimi"
        '
        'RGOsnovica
        '
        Me.RGOsnovica.EditValue = CShort(0)
        Me.RGOsnovica.Location = New System.Drawing.Point(386, 9)
        Me.RGOsnovica.Name = "RGOsnovica"
        Me.RGOsnovica.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RGOsnovica.Properties.Appearance.Options.UseBackColor = True
        Me.RGOsnovica.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(0), "vpc"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CShort(1), "nc")})
        Me.RGOsnovica.Size = New System.Drawing.Size(385, 24)
        Me.RGOsnovica.TabIndex = 103
        '
        'btnPonisti
        '
        Me.btnPonisti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPonisti.Appearance.Options.UseTextOptions = True
        Me.btnPonisti.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPonisti.Location = New System.Drawing.Point(113, 398)
        Me.btnPonisti.Name = "btnPonisti"
        Me.btnPonisti.Size = New System.Drawing.Size(96, 32)
        Me.btnPonisti.TabIndex = 104
        Me.btnPonisti.Text = "ponisti"
        '
        'KalkMPForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(782, 442)
        Me.Controls.Add(Me.btnPonisti)
        Me.Controls.Add(Me.RGOsnovica)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.ceSvi)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KalkMPForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "KalkMPForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSvi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RGOsnovica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_OSNOVICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_ZAV_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_MAR_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMP_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceSvi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colKMP_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RGOsnovica As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnPonisti As DevExpress.XtraEditors.SimpleButton
End Class
