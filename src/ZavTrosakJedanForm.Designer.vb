<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZavTrosakJedanForm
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
        Me.colTRO_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_PDV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKZ_IZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Location = New System.Drawing.Point(12, 12)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(577, 271)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTRO_NAZIV, Me.colKZ_PDV, Me.colKZ_IZNOS})
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colTRO_NAZIV
        '
        Me.colTRO_NAZIV.FieldName = "TRO_NAZIV"
        Me.colTRO_NAZIV.Name = "colTRO_NAZIV"
        Me.colTRO_NAZIV.OptionsColumn.AllowEdit = False
        Me.colTRO_NAZIV.OptionsColumn.AllowFocus = False
        Me.colTRO_NAZIV.Visible = True
        Me.colTRO_NAZIV.VisibleIndex = 0
        Me.colTRO_NAZIV.Width = 261
        '
        'colKZ_PDV
        '
        Me.colKZ_PDV.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_PDV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_PDV.DisplayFormat.FormatString = "n4"
        Me.colKZ_PDV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_PDV.FieldName = "KZ_PDV"
        Me.colKZ_PDV.Name = "colKZ_PDV"
        Me.colKZ_PDV.OptionsColumn.AllowEdit = False
        Me.colKZ_PDV.OptionsColumn.AllowFocus = False
        Me.colKZ_PDV.Visible = True
        Me.colKZ_PDV.VisibleIndex = 1
        Me.colKZ_PDV.Width = 147
        '
        'colKZ_IZNOS
        '
        Me.colKZ_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_IZNOS.DisplayFormat.FormatString = "n4"
        Me.colKZ_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_IZNOS.FieldName = "KZ_IZNOS"
        Me.colKZ_IZNOS.Name = "colKZ_IZNOS"
        Me.colKZ_IZNOS.OptionsColumn.AllowEdit = False
        Me.colKZ_IZNOS.OptionsColumn.AllowFocus = False
        Me.colKZ_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KZ_IZNOS", "{0:n4}", New Decimal(CType(0, UInteger)))})
        Me.colKZ_IZNOS.Visible = True
        Me.colKZ_IZNOS.VisibleIndex = 2
        Me.colKZ_IZNOS.Width = 148
        '
        'ZavTrosakJedanForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 295)
        Me.Controls.Add(Me.GCC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 300)
        Me.Name = "ZavTrosakJedanForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZavTrosakJedanForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTRO_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_PDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_IZNOS As DevExpress.XtraGrid.Columns.GridColumn
End Class
