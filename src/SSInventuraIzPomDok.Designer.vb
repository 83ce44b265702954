<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSInventuraIzPomDok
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
        Me.GCDnevni = New DevExpress.XtraGrid.GridControl()
        Me.GVDnevni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_NASLOV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPZ_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCDnevni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVDnevni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCDnevni
        '
        Me.GCDnevni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCDnevni.Location = New System.Drawing.Point(12, 12)
        Me.GCDnevni.MainView = Me.GVDnevni
        Me.GCDnevni.Name = "GCDnevni"
        Me.GCDnevni.Size = New System.Drawing.Size(692, 477)
        Me.GCDnevni.TabIndex = 2
        Me.GCDnevni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVDnevni})
        '
        'GVDnevni
        '
        Me.GVDnevni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPZ_ID, Me.colPZ_DOK, Me.colPZ_DATDOK, Me.colPZ_NASLOV, Me.colPZ_NAPOMENA})
        Me.GVDnevni.GridControl = Me.GCDnevni
        Me.GVDnevni.Name = "GVDnevni"
        Me.GVDnevni.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GVDnevni.OptionsNavigation.UseTabKey = False
        Me.GVDnevni.OptionsView.ShowAutoFilterRow = True
        Me.GVDnevni.OptionsView.ShowGroupPanel = False
        Me.GVDnevni.OptionsView.ShowIndicator = False
        '
        'colPZ_ID
        '
        Me.colPZ_ID.Caption = "ID"
        Me.colPZ_ID.FieldName = "PZ_ID"
        Me.colPZ_ID.Name = "colPZ_ID"
        Me.colPZ_ID.OptionsColumn.AllowEdit = False
        Me.colPZ_ID.OptionsColumn.AllowFocus = False
        Me.colPZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colPZ_DOK
        '
        Me.colPZ_DOK.Caption = "dok"
        Me.colPZ_DOK.FieldName = "PZ_DOK"
        Me.colPZ_DOK.Name = "colPZ_DOK"
        Me.colPZ_DOK.OptionsColumn.AllowEdit = False
        Me.colPZ_DOK.OptionsColumn.AllowFocus = False
        Me.colPZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPZ_DOK.Visible = True
        Me.colPZ_DOK.VisibleIndex = 0
        Me.colPZ_DOK.Width = 100
        '
        'colPZ_DATDOK
        '
        Me.colPZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colPZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colPZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPZ_DATDOK.Caption = "datdok"
        Me.colPZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colPZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPZ_DATDOK.FieldName = "PZ_DATDOK"
        Me.colPZ_DATDOK.Name = "colPZ_DATDOK"
        Me.colPZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colPZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colPZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.Date
        Me.colPZ_DATDOK.Visible = True
        Me.colPZ_DATDOK.VisibleIndex = 1
        Me.colPZ_DATDOK.Width = 80
        '
        'colPZ_NASLOV
        '
        Me.colPZ_NASLOV.Caption = "naslov"
        Me.colPZ_NASLOV.FieldName = "PZ_NASLOV"
        Me.colPZ_NASLOV.Name = "colPZ_NASLOV"
        Me.colPZ_NASLOV.OptionsColumn.AllowEdit = False
        Me.colPZ_NASLOV.OptionsColumn.AllowFocus = False
        Me.colPZ_NASLOV.OptionsColumn.FixedWidth = True
        Me.colPZ_NASLOV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPZ_NASLOV.Visible = True
        Me.colPZ_NASLOV.VisibleIndex = 2
        Me.colPZ_NASLOV.Width = 178
        '
        'colPZ_NAPOMENA
        '
        Me.colPZ_NAPOMENA.Caption = "napomena"
        Me.colPZ_NAPOMENA.FieldName = "PZ_NAPOMENA"
        Me.colPZ_NAPOMENA.Name = "colPZ_NAPOMENA"
        Me.colPZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colPZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colPZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPZ_NAPOMENA.Visible = True
        Me.colPZ_NAPOMENA.VisibleIndex = 3
        Me.colPZ_NAPOMENA.Width = 240
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 495)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(98, 34)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "btnCancel"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(606, 495)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(98, 34)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "btnSave"
        '
        'SSInventuraIzPomDok
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(716, 541)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GCDnevni)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SSInventuraIzPomDok"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSInventuraIzPomDok"
        CType(Me.GCDnevni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVDnevni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCDnevni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVDnevni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPZ_NASLOV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
End Class
