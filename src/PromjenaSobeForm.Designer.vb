<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromjenaSobeForm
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
        Me.GCSobe = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_SOB_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SOB_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SOB_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SOB_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPromjeni = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCSobe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSobe
        '
        Me.GCSobe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSobe.Location = New System.Drawing.Point(12, 12)
        Me.GCSobe.MainView = Me.GView
        Me.GCSobe.Name = "GCSobe"
        Me.GCSobe.Size = New System.Drawing.Size(600, 378)
        Me.GCSobe.TabIndex = 42
        Me.GCSobe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_SOB_ID, Me.col_SOB_BROJ, Me.col_SOB_TIP, Me.col_SOB_KATEGORIJA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCSobe
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_SOB_ID
        '
        Me.col_SOB_ID.Caption = "id"
        Me.col_SOB_ID.FieldName = "SOB_ID"
        Me.col_SOB_ID.Name = "col_SOB_ID"
        Me.col_SOB_ID.OptionsColumn.AllowEdit = False
        Me.col_SOB_ID.OptionsColumn.AllowFocus = False
        Me.col_SOB_ID.OptionsColumn.FixedWidth = True
        Me.col_SOB_ID.Width = 81
        '
        'col_SOB_BROJ
        '
        Me.col_SOB_BROJ.Caption = "broj"
        Me.col_SOB_BROJ.FieldName = "SOB_BROJ"
        Me.col_SOB_BROJ.Name = "col_SOB_BROJ"
        Me.col_SOB_BROJ.OptionsColumn.AllowEdit = False
        Me.col_SOB_BROJ.OptionsColumn.AllowFocus = False
        Me.col_SOB_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_SOB_BROJ.Visible = True
        Me.col_SOB_BROJ.VisibleIndex = 0
        Me.col_SOB_BROJ.Width = 60
        '
        'col_SOB_TIP
        '
        Me.col_SOB_TIP.Caption = "tip"
        Me.col_SOB_TIP.FieldName = "SOT_NAZIV"
        Me.col_SOB_TIP.Name = "col_SOB_TIP"
        Me.col_SOB_TIP.OptionsColumn.AllowEdit = False
        Me.col_SOB_TIP.OptionsColumn.AllowFocus = False
        Me.col_SOB_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_SOB_TIP.Visible = True
        Me.col_SOB_TIP.VisibleIndex = 1
        Me.col_SOB_TIP.Width = 200
        '
        'col_SOB_KATEGORIJA
        '
        Me.col_SOB_KATEGORIJA.Caption = "kat"
        Me.col_SOB_KATEGORIJA.FieldName = "SOK_NAZIV"
        Me.col_SOB_KATEGORIJA.Name = "col_SOB_KATEGORIJA"
        Me.col_SOB_KATEGORIJA.OptionsColumn.AllowEdit = False
        Me.col_SOB_KATEGORIJA.OptionsColumn.AllowFocus = False
        Me.col_SOB_KATEGORIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_SOB_KATEGORIJA.Visible = True
        Me.col_SOB_KATEGORIJA.VisibleIndex = 2
        Me.col_SOB_KATEGORIJA.Width = 205
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 398)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 54
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPromjeni
        '
        Me.btnPromjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPromjeni.Location = New System.Drawing.Point(516, 398)
        Me.btnPromjeni.Name = "btnPromjeni"
        Me.btnPromjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnPromjeni.TabIndex = 53
        Me.btnPromjeni.Text = "promjeni"
        '
        'PromjenaSobeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPromjeni)
        Me.Controls.Add(Me.GCSobe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PromjenaSobeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PromjenaSobeForm"
        CType(Me.GCSobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCSobe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_SOB_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SOB_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SOB_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SOB_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPromjeni As DevExpress.XtraEditors.SimpleButton
End Class
