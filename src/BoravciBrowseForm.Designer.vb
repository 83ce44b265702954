<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BoravciBrowseForm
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
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPOSS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNapomena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDrzava = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBrojDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatDok = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatRod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMjestoRod = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSnimi.Location = New System.Drawing.Point(674, 495)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 17
        Me.btnSnimi.Text = "snimi"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 495)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 18
        Me.btnOtkazi.Text = "OtkaZilovic"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(758, 466)
        Me.GControl.TabIndex = 16
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOSS_ID, Me.colGost, Me.colNapomena, Me.colAdresa, Me.colDrzava, Me.colBrojDok, Me.colDatDok, Me.colSpol, Me.colDatRod, Me.colMjestoRod})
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
        'colPOSS_ID
        '
        Me.colPOSS_ID.Caption = "Broj"
        Me.colPOSS_ID.FieldName = "POSS_ID"
        Me.colPOSS_ID.Name = "colPOSS_ID"
        Me.colPOSS_ID.OptionsColumn.AllowEdit = False
        Me.colPOSS_ID.OptionsColumn.AllowFocus = False
        Me.colPOSS_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSS_ID.Visible = True
        Me.colPOSS_ID.VisibleIndex = 0
        '
        'colGost
        '
        Me.colGost.Caption = "Gost"
        Me.colGost.FieldName = "POSS_OSOBAIME"
        Me.colGost.Name = "colGost"
        Me.colGost.OptionsColumn.AllowEdit = False
        Me.colGost.OptionsColumn.AllowFocus = False
        Me.colGost.OptionsColumn.ShowInCustomizationForm = False
        Me.colGost.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGost.Visible = True
        Me.colGost.VisibleIndex = 1
        Me.colGost.Width = 149
        '
        'colNapomena
        '
        Me.colNapomena.Caption = "Napomena"
        Me.colNapomena.FieldName = "POSS_NAPOMENAREZ"
        Me.colNapomena.Name = "colNapomena"
        Me.colNapomena.OptionsColumn.AllowEdit = False
        Me.colNapomena.OptionsColumn.AllowFocus = False
        Me.colNapomena.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNapomena.Visible = True
        Me.colNapomena.VisibleIndex = 2
        Me.colNapomena.Width = 129
        '
        'colAdresa
        '
        Me.colAdresa.Caption = "Adresa"
        Me.colAdresa.FieldName = "POSS_ADRESA"
        Me.colAdresa.Name = "colAdresa"
        Me.colAdresa.OptionsColumn.AllowEdit = False
        Me.colAdresa.OptionsColumn.AllowFocus = False
        Me.colAdresa.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colAdresa.Visible = True
        Me.colAdresa.VisibleIndex = 3
        Me.colAdresa.Width = 85
        '
        'colDrzava
        '
        Me.colDrzava.Caption = "Država"
        Me.colDrzava.FieldName = "POSS_DRZAVAID"
        Me.colDrzava.Name = "colDrzava"
        Me.colDrzava.OptionsColumn.AllowEdit = False
        Me.colDrzava.OptionsColumn.AllowFocus = False
        Me.colDrzava.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colBrojDok
        '
        Me.colBrojDok.Caption = "Dokument"
        Me.colBrojDok.FieldName = "POSS_BROJDOK"
        Me.colBrojDok.Name = "colBrojDok"
        Me.colBrojDok.OptionsColumn.AllowEdit = False
        Me.colBrojDok.OptionsColumn.AllowFocus = False
        Me.colBrojDok.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colBrojDok.Visible = True
        Me.colBrojDok.VisibleIndex = 4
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
        Me.colDatDok.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDatDok.Visible = True
        Me.colDatDok.VisibleIndex = 5
        Me.colDatDok.Width = 80
        '
        'colSpol
        '
        Me.colSpol.Caption = "Spol"
        Me.colSpol.FieldName = "POSS_SPOL"
        Me.colSpol.Name = "colSpol"
        Me.colSpol.OptionsColumn.AllowEdit = False
        Me.colSpol.OptionsColumn.AllowFocus = False
        Me.colSpol.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSpol.Visible = True
        Me.colSpol.VisibleIndex = 6
        Me.colSpol.Width = 52
        '
        'colDatRod
        '
        Me.colDatRod.Caption = "Datum Rođenja"
        Me.colDatRod.FieldName = "POSS_DATROD"
        Me.colDatRod.Name = "colDatRod"
        Me.colDatRod.OptionsColumn.AllowEdit = False
        Me.colDatRod.OptionsColumn.AllowFocus = False
        Me.colDatRod.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDatRod.Visible = True
        Me.colDatRod.VisibleIndex = 7
        '
        'colMjestoRod
        '
        Me.colMjestoRod.Caption = "Mjesto Rođenja"
        Me.colMjestoRod.FieldName = "POSS_MJESTOROD"
        Me.colMjestoRod.Name = "colMjestoRod"
        Me.colMjestoRod.OptionsColumn.AllowEdit = False
        Me.colMjestoRod.OptionsColumn.AllowFocus = False
        Me.colMjestoRod.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMjestoRod.Visible = True
        Me.colMjestoRod.VisibleIndex = 8
        Me.colMjestoRod.Width = 103
        '
        'BoravciBrowseForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(782, 539)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BoravciBrowseForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BoravciBrowseForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPOSS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNapomena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDrzava As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBrojDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatDok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatRod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMjestoRod As DevExpress.XtraGrid.Columns.GridColumn
End Class
