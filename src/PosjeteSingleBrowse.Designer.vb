<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PosjeteSingleBrowse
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
        Me.colGost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNapomena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDrzava = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBrojDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatRod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMjestoRod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.colOdBor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDoBor = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(931, 466)
        Me.GControl.TabIndex = 12
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGost, Me.colNapomena, Me.colAdresa, Me.colDrzava, Me.colBrojDok, Me.colDatDok, Me.colSpol, Me.colDatRod, Me.colMjestoRod, Me.colOdBor, Me.colDoBor})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colGost
        '
        Me.colGost.Caption = "Gost"
        Me.colGost.FieldName = "POSS_OSOBAIME"
        Me.colGost.Name = "colGost"
        Me.colGost.OptionsColumn.AllowEdit = False
        Me.colGost.OptionsColumn.AllowFocus = False
        Me.colGost.OptionsColumn.ShowInCustomizationForm = False
        Me.colGost.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGost.Visible = True
        Me.colGost.VisibleIndex = 0
        Me.colGost.Width = 149
        '
        'colNapomena
        '
        Me.colNapomena.Caption = "Napomena"
        Me.colNapomena.FieldName = "POSS_NAPOMENAREZ"
        Me.colNapomena.Name = "colNapomena"
        Me.colNapomena.OptionsColumn.AllowEdit = False
        Me.colNapomena.OptionsColumn.AllowFocus = False
        Me.colNapomena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNapomena.Visible = True
        Me.colNapomena.VisibleIndex = 1
        Me.colNapomena.Width = 129
        '
        'colAdresa
        '
        Me.colAdresa.Caption = "Adresa"
        Me.colAdresa.FieldName = "POSS_ADRESA"
        Me.colAdresa.Name = "colAdresa"
        Me.colAdresa.OptionsColumn.AllowEdit = False
        Me.colAdresa.OptionsColumn.AllowFocus = False
        Me.colAdresa.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAdresa.Visible = True
        Me.colAdresa.VisibleIndex = 2
        Me.colAdresa.Width = 85
        '
        'colDrzava
        '
        Me.colDrzava.Caption = "Država"
        Me.colDrzava.FieldName = "POSS_DRZAVAID"
        Me.colDrzava.Name = "colDrzava"
        Me.colDrzava.OptionsColumn.AllowEdit = False
        Me.colDrzava.OptionsColumn.AllowFocus = False
        Me.colDrzava.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colBrojDok
        '
        Me.colBrojDok.Caption = "Dokument"
        Me.colBrojDok.FieldName = "POSS_BROJDOK"
        Me.colBrojDok.Name = "colBrojDok"
        Me.colBrojDok.OptionsColumn.AllowEdit = False
        Me.colBrojDok.OptionsColumn.AllowFocus = False
        Me.colBrojDok.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colBrojDok.Visible = True
        Me.colBrojDok.VisibleIndex = 3
        Me.colBrojDok.Width = 81
        '
        'colDatDok
        '
        Me.colDatDok.Caption = "Datum"
        Me.colDatDok.FieldName = "POSS_DATUMDOK"
        Me.colDatDok.Name = "colDatDok"
        Me.colDatDok.OptionsColumn.AllowEdit = False
        Me.colDatDok.OptionsColumn.AllowFocus = False
        Me.colDatDok.OptionsColumn.ShowInCustomizationForm = False
        Me.colDatDok.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDatDok.Visible = True
        Me.colDatDok.VisibleIndex = 4
        Me.colDatDok.Width = 80
        '
        'colSpol
        '
        Me.colSpol.Caption = "Spol"
        Me.colSpol.FieldName = "POSS_SPOL"
        Me.colSpol.Name = "colSpol"
        Me.colSpol.OptionsColumn.AllowEdit = False
        Me.colSpol.OptionsColumn.AllowFocus = False
        Me.colSpol.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSpol.Visible = True
        Me.colSpol.VisibleIndex = 5
        Me.colSpol.Width = 52
        '
        'colDatRod
        '
        Me.colDatRod.Caption = "Datum Rođenja"
        Me.colDatRod.FieldName = "POSS_DATROD"
        Me.colDatRod.Name = "colDatRod"
        Me.colDatRod.OptionsColumn.AllowEdit = False
        Me.colDatRod.OptionsColumn.AllowFocus = False
        Me.colDatRod.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDatRod.Visible = True
        Me.colDatRod.VisibleIndex = 6
        '
        'colMjestoRod
        '
        Me.colMjestoRod.Caption = "Mjesto Rođenja"
        Me.colMjestoRod.FieldName = "POSS_MJESTOROD"
        Me.colMjestoRod.Name = "colMjestoRod"
        Me.colMjestoRod.OptionsColumn.AllowEdit = False
        Me.colMjestoRod.OptionsColumn.AllowFocus = False
        Me.colMjestoRod.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMjestoRod.Visible = True
        Me.colMjestoRod.VisibleIndex = 7
        Me.colMjestoRod.Width = 103
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSnimi.Location = New System.Drawing.Point(847, 495)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 14
        Me.btnSnimi.Text = "snimi"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 495)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 15
        Me.btnOtkazi.Text = "Otkazi"
        '
        'colOdBor
        '
        Me.colOdBor.AppearanceCell.Options.UseTextOptions = True
        Me.colOdBor.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOdBor.AppearanceHeader.Options.UseTextOptions = True
        Me.colOdBor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOdBor.Caption = "Od Boravak"
        Me.colOdBor.FieldName = "POSS_ODBOR"
        Me.colOdBor.Name = "colOdBor"
        Me.colOdBor.OptionsColumn.AllowEdit = False
        Me.colOdBor.OptionsColumn.AllowFocus = False
        Me.colOdBor.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOdBor.Visible = True
        Me.colOdBor.VisibleIndex = 8
        '
        'colDoBor
        '
        Me.colDoBor.AppearanceCell.Options.UseTextOptions = True
        Me.colDoBor.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDoBor.AppearanceHeader.Options.UseTextOptions = True
        Me.colDoBor.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDoBor.Caption = "Do Boravak"
        Me.colDoBor.FieldName = "POSS_DOBOR"
        Me.colDoBor.Name = "colDoBor"
        Me.colDoBor.OptionsColumn.AllowEdit = False
        Me.colDoBor.OptionsColumn.AllowFocus = False
        Me.colDoBor.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDoBor.Visible = True
        Me.colDoBor.VisibleIndex = 9
        '
        'PosjeteSingleBrowse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(955, 539)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PosjeteSingleBrowse"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PosjeteSingleBrowse"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNapomena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDrzava As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBrojDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSpol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatRod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMjestoRod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdBor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDoBor As DevExpress.XtraGrid.Columns.GridColumn
End Class
