<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSPumpaNaknadno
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POSPumpaNaknadno))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDatoteka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGorivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLitara = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSifraGoriva = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 44)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(900, 436)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDatoteka, Me.colGorivo, Me.colLitara, Me.colSifraGoriva})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'colDatoteka
        '
        Me.colDatoteka.Caption = "Datoteka"
        Me.colDatoteka.FieldName = "Datoteka"
        Me.colDatoteka.Name = "colDatoteka"
        Me.colDatoteka.OptionsColumn.AllowEdit = False
        Me.colDatoteka.OptionsColumn.AllowFocus = False
        Me.colDatoteka.Visible = True
        Me.colDatoteka.VisibleIndex = 0
        '
        'colGorivo
        '
        Me.colGorivo.Caption = "Gorivo"
        Me.colGorivo.FieldName = "Gorivo"
        Me.colGorivo.Name = "colGorivo"
        Me.colGorivo.OptionsColumn.AllowEdit = False
        Me.colGorivo.OptionsColumn.AllowFocus = False
        Me.colGorivo.Visible = True
        Me.colGorivo.VisibleIndex = 1
        '
        'colLitara
        '
        Me.colLitara.Caption = "Litara"
        Me.colLitara.DisplayFormat.FormatString = "n2"
        Me.colLitara.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLitara.FieldName = "Litara"
        Me.colLitara.Name = "colLitara"
        Me.colLitara.OptionsColumn.AllowEdit = False
        Me.colLitara.OptionsColumn.AllowFocus = False
        Me.colLitara.Visible = True
        Me.colLitara.VisibleIndex = 2
        '
        'colSifraGoriva
        '
        Me.colSifraGoriva.Caption = "SifraGoriva"
        Me.colSifraGoriva.FieldName = "SifraGoriva"
        Me.colSifraGoriva.Name = "colSifraGoriva"
        Me.colSifraGoriva.OptionsColumn.AllowEdit = False
        Me.colSifraGoriva.OptionsColumn.AllowFocus = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 486)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 25
        Me.btnIzlaz.Text = "btnOtkaziZag"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(822, 486)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 24
        Me.btnSnimi.Text = "btnSnimiZag"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(123, 404)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(634, 192)
        Me.LabelControl1.TabIndex = 26
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Visible = False
        '
        'POSPumpaNaknadno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 528)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.IconOptions.Image = CType(resources.GetObject("POSPumpaNaknadno.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSPumpaNaknadno"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS Pumpa"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDatoteka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGorivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLitara As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSifraGoriva As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
