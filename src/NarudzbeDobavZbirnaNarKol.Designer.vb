<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeDobavZbirnaNarKol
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NarudzbeDobavZbirnaNarKol))
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNAS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKL_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNASX_KOLICINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNASX_SKLAD1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNASX_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(12, 12)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(670, 298)
        Me.GCSta.TabIndex = 3
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNAS_ID, Me.colSKL_NAZIV, Me.colNASX_KOLICINA, Me.colNASX_SKLAD1, Me.colNASX_NC})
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
        'colNAS_ID
        '
        Me.colNAS_ID.Caption = "nasid"
        Me.colNAS_ID.FieldName = "NAS_ID"
        Me.colNAS_ID.Name = "colNAS_ID"
        Me.colNAS_ID.OptionsColumn.AllowEdit = False
        Me.colNAS_ID.OptionsColumn.AllowFocus = False
        Me.colNAS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSKL_NAZIV
        '
        Me.colSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.colSKL_NAZIV.Name = "colSKL_NAZIV"
        Me.colSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSKL_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKL_NAZIV.Visible = True
        Me.colSKL_NAZIV.VisibleIndex = 0
        Me.colSKL_NAZIV.Width = 288
        '
        'colNASX_KOLICINA
        '
        Me.colNASX_KOLICINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colNASX_KOLICINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNASX_KOLICINA.DisplayFormat.FormatString = "n2"
        Me.colNASX_KOLICINA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNASX_KOLICINA.FieldName = "NASX_KOLICINA"
        Me.colNASX_KOLICINA.Name = "colNASX_KOLICINA"
        Me.colNASX_KOLICINA.OptionsColumn.AllowEdit = False
        Me.colNASX_KOLICINA.OptionsColumn.AllowFocus = False
        Me.colNASX_KOLICINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNASX_KOLICINA.Visible = True
        Me.colNASX_KOLICINA.VisibleIndex = 1
        Me.colNASX_KOLICINA.Width = 159
        '
        'colNASX_SKLAD1
        '
        Me.colNASX_SKLAD1.FieldName = "NASX_SKLAD1"
        Me.colNASX_SKLAD1.Name = "colNASX_SKLAD1"
        Me.colNASX_SKLAD1.OptionsColumn.AllowEdit = False
        Me.colNASX_SKLAD1.OptionsColumn.AllowFocus = False
        '
        'colNASX_NC
        '
        Me.colNASX_NC.DisplayFormat.FormatString = "n2"
        Me.colNASX_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNASX_NC.FieldName = "NASX_NC"
        Me.colNASX_NC.Name = "colNASX_NC"
        Me.colNASX_NC.OptionsColumn.AllowEdit = False
        Me.colNASX_NC.OptionsColumn.AllowFocus = False
        Me.colNASX_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNASX_NC.Visible = True
        Me.colNASX_NC.VisibleIndex = 2
        Me.colNASX_NC.Width = 205
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 316)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 56
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'NarudzbeDobavZbirnaNarKol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 360)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCSta)
        Me.IconOptions.Icon = CType(resources.GetObject("NarudzbeDobavZbirnaNarKol.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NarudzbeDobavZbirnaNarKol"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeDobavZbirnaNarKol"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNAS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKL_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNASX_KOLICINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNASX_SKLAD1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNASX_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
