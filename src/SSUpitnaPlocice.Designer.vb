<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSUpitnaPlocice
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
		Me.GCC = New DevExpress.XtraGrid.GridControl()
		Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colSS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colSS_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colSS_DATUMNAB = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colOBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colNG_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colSS_TEXT = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
		Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
		Me.ceNapomena = New DevExpress.XtraEditors.CheckEdit()
		CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ceNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GCC
		'
		Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GCC.Location = New System.Drawing.Point(12, 12)
		Me.GCC.MainView = Me.GView
		Me.GCC.Name = "GCC"
		Me.GCC.Size = New System.Drawing.Size(680, 281)
		Me.GCC.TabIndex = 0
		Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
		'
		'GView
		'
		Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSS_SIFRA, Me.colSS_NAZIV, Me.colSS_DATUMNAB, Me.colOBRJED, Me.colNG_NAZIV, Me.colSS_TEXT})
		Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GView.GridControl = Me.GCC
		Me.GView.Name = "GView"
		Me.GView.OptionsCustomization.AllowGroup = False
		Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
		Me.GView.OptionsLayout.StoreAllOptions = True
		Me.GView.OptionsLayout.StoreAppearance = True
		Me.GView.OptionsMenu.EnableColumnMenu = False
		Me.GView.OptionsMenu.EnableFooterMenu = False
		Me.GView.OptionsMenu.EnableGroupPanelMenu = False
		Me.GView.OptionsNavigation.UseTabKey = False
		Me.GView.OptionsSelection.MultiSelect = True
		Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
		Me.GView.OptionsView.ShowAutoFilterRow = True
		Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
		Me.GView.OptionsView.ShowGroupPanel = False
		Me.GView.OptionsView.ShowIndicator = False
		'
		'colSS_SIFRA
		'
		Me.colSS_SIFRA.FieldName = "SS_SIFRA"
		Me.colSS_SIFRA.Name = "colSS_SIFRA"
		Me.colSS_SIFRA.OptionsColumn.AllowEdit = False
		Me.colSS_SIFRA.OptionsColumn.AllowFocus = False
		Me.colSS_SIFRA.OptionsColumn.FixedWidth = True
		Me.colSS_SIFRA.OptionsColumn.ShowInCustomizationForm = False
		Me.colSS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colSS_SIFRA.Visible = True
		Me.colSS_SIFRA.VisibleIndex = 1
		Me.colSS_SIFRA.Width = 70
		'
		'colSS_NAZIV
		'
		Me.colSS_NAZIV.FieldName = "SS_NAZIV"
		Me.colSS_NAZIV.Name = "colSS_NAZIV"
		Me.colSS_NAZIV.OptionsColumn.AllowEdit = False
		Me.colSS_NAZIV.OptionsColumn.AllowFocus = False
		Me.colSS_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colSS_NAZIV.Visible = True
		Me.colSS_NAZIV.VisibleIndex = 2
		Me.colSS_NAZIV.Width = 140
		'
		'colSS_DATUMNAB
		'
		Me.colSS_DATUMNAB.AppearanceHeader.Options.UseTextOptions = True
		Me.colSS_DATUMNAB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colSS_DATUMNAB.DisplayFormat.FormatString = "d"
		Me.colSS_DATUMNAB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.colSS_DATUMNAB.FieldName = "SS_DATUMNAB"
		Me.colSS_DATUMNAB.Name = "colSS_DATUMNAB"
		Me.colSS_DATUMNAB.OptionsColumn.AllowEdit = False
		Me.colSS_DATUMNAB.OptionsColumn.AllowFocus = False
		Me.colSS_DATUMNAB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colSS_DATUMNAB.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
		Me.colSS_DATUMNAB.Visible = True
		Me.colSS_DATUMNAB.VisibleIndex = 3
		Me.colSS_DATUMNAB.Width = 85
		'
		'colOBRJED
		'
		Me.colOBRJED.AppearanceCell.Options.UseTextOptions = True
		Me.colOBRJED.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colOBRJED.FieldName = "OBRJED"
		Me.colOBRJED.Name = "colOBRJED"
		Me.colOBRJED.OptionsColumn.AllowEdit = False
		Me.colOBRJED.OptionsColumn.AllowFocus = False
		Me.colOBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
		Me.colOBRJED.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colOBRJED.Visible = True
		Me.colOBRJED.VisibleIndex = 4
		Me.colOBRJED.Width = 90
		'
		'colNG_NAZIV
		'
		Me.colNG_NAZIV.FieldName = "NG_NAZIV"
		Me.colNG_NAZIV.Name = "colNG_NAZIV"
		Me.colNG_NAZIV.OptionsColumn.AllowEdit = False
		Me.colNG_NAZIV.OptionsColumn.AllowFocus = False
		Me.colNG_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colNG_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colNG_NAZIV.Visible = True
		Me.colNG_NAZIV.VisibleIndex = 5
		Me.colNG_NAZIV.Width = 130
		'
		'colSS_TEXT
		'
		Me.colSS_TEXT.Caption = "napomena"
		Me.colSS_TEXT.FieldName = "SS_TEXT"
		Me.colSS_TEXT.Name = "colSS_TEXT"
		Me.colSS_TEXT.OptionsColumn.AllowEdit = False
		Me.colSS_TEXT.OptionsColumn.AllowFocus = False
		Me.colSS_TEXT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
		Me.colSS_TEXT.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
		Me.colSS_TEXT.Visible = True
		Me.colSS_TEXT.VisibleIndex = 6
		'
		'btnPrint
		'
		Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnPrint.Appearance.Options.UseTextOptions = True
		Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnPrint.Location = New System.Drawing.Point(596, 306)
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.Size = New System.Drawing.Size(96, 32)
		Me.btnPrint.TabIndex = 1
		Me.btnPrint.Text = "printaJ"
		'
		'btnIzlaz
		'
		Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnIzlaz.Appearance.Options.UseTextOptions = True
		Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnIzlaz.Location = New System.Drawing.Point(12, 306)
		Me.btnIzlaz.Name = "btnIzlaz"
		Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
		Me.btnIzlaz.TabIndex = 2
		Me.btnIzlaz.Text = "Izlaz"
		'
		'ceNapomena
		'
		Me.ceNapomena.Location = New System.Drawing.Point(130, 312)
		Me.ceNapomena.Name = "ceNapomena"
		Me.ceNapomena.Properties.Caption = "CheckEdit1"
		Me.ceNapomena.Size = New System.Drawing.Size(75, 20)
		Me.ceNapomena.TabIndex = 3
		'
		'SSUpitnaPlocice
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.btnIzlaz
		Me.ClientSize = New System.Drawing.Size(704, 350)
		Me.Controls.Add(Me.ceNapomena)
		Me.Controls.Add(Me.btnPrint)
		Me.Controls.Add(Me.btnIzlaz)
		Me.Controls.Add(Me.GCC)
		Me.IconOptions.ShowIcon = False
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "SSUpitnaPlocice"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "SSUpitnaPlocice"
		CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ceNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
	Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents colSS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colSS_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colSS_DATUMNAB As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colOBRJED As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colNG_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents ceNapomena As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents colSS_TEXT As DevExpress.XtraGrid.Columns.GridColumn
End Class
