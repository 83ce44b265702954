<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NarudzbeZbirnaArhiva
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NarudzbeZbirnaArhiva))
        Me.GCArhiva = New DevExpress.XtraGrid.GridControl()
        Me.GVArhiva = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNAZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCArhiva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVArhiva, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCArhiva
        '
        Me.GCArhiva.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCArhiva.Location = New System.Drawing.Point(12, 12)
        Me.GCArhiva.MainView = Me.GVArhiva
        Me.GCArhiva.Name = "GCArhiva"
        Me.GCArhiva.Size = New System.Drawing.Size(659, 394)
        Me.GCArhiva.TabIndex = 0
        Me.GCArhiva.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVArhiva})
        '
        'GVArhiva
        '
        Me.GVArhiva.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNAZ_ID, Me.colNAZ_DOK, Me.colNAZ_DATDOK, Me.colNAZ_NAPOMENA})
        Me.GVArhiva.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVArhiva.GridControl = Me.GCArhiva
        Me.GVArhiva.Name = "GVArhiva"
        Me.GVArhiva.OptionsLayout.StoreAllOptions = True
        Me.GVArhiva.OptionsLayout.StoreAppearance = True
        Me.GVArhiva.OptionsNavigation.UseTabKey = False
        Me.GVArhiva.OptionsView.ShowGroupPanel = False
        Me.GVArhiva.OptionsView.ShowIndicator = False
        '
        'colNAZ_ID
        '
        Me.colNAZ_ID.FieldName = "NAZ_ID"
        Me.colNAZ_ID.Name = "colNAZ_ID"
        Me.colNAZ_ID.OptionsColumn.AllowEdit = False
        Me.colNAZ_ID.OptionsColumn.AllowFocus = False
        Me.colNAZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colNAZ_DOK
        '
        Me.colNAZ_DOK.FieldName = "NAZ_DOK"
        Me.colNAZ_DOK.MinWidth = 75
        Me.colNAZ_DOK.Name = "colNAZ_DOK"
        Me.colNAZ_DOK.OptionsColumn.AllowEdit = False
        Me.colNAZ_DOK.OptionsColumn.AllowFocus = False
        Me.colNAZ_DOK.Visible = True
        Me.colNAZ_DOK.VisibleIndex = 0
        Me.colNAZ_DOK.Width = 126
        '
        'colNAZ_DATDOK
        '
        Me.colNAZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colNAZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNAZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colNAZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNAZ_DATDOK.FieldName = "NAZ_DATDOK"
        Me.colNAZ_DATDOK.Name = "colNAZ_DATDOK"
        Me.colNAZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colNAZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colNAZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colNAZ_DATDOK.Visible = True
        Me.colNAZ_DATDOK.VisibleIndex = 1
        Me.colNAZ_DATDOK.Width = 131
        '
        'colNAZ_NAPOMENA
        '
        Me.colNAZ_NAPOMENA.FieldName = "NAZ_NAPOMENA"
        Me.colNAZ_NAPOMENA.Name = "colNAZ_NAPOMENA"
        Me.colNAZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colNAZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colNAZ_NAPOMENA.Visible = True
        Me.colNAZ_NAPOMENA.VisibleIndex = 2
        Me.colNAZ_NAPOMENA.Width = 400
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 412)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(103, 32)
        Me.btnIzlaz.TabIndex = 2
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrikazi.Location = New System.Drawing.Point(568, 412)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(103, 32)
        Me.btnPrikazi.TabIndex = 1
        Me.btnPrikazi.Text = "btnPrikazi"
        '
        'NarudzbeZbirnaArhiva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 456)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCArhiva)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NarudzbeZbirnaArhiva"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NarudzbeZbirnaArhiva"
        CType(Me.GCArhiva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVArhiva, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCArhiva As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVArhiva As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNAZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
End Class
