<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ObrtiPregled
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ObrtiPregled))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGKM_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_KONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DUGUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_POTRAZUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.REP_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 12)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.REP_ImageCombo})
        Me.GCC.Size = New System.Drawing.Size(755, 516)
        Me.GCC.TabIndex = 2
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGKM_ID, Me.colGKM_KONTO, Me.colGKM_PARTNER, Me.colGKM_VN, Me.colGKM_NALOG, Me.colGKM_DATNALOG, Me.colGKM_DOK, Me.colGKM_DATDOK, Me.colGKM_DUGUJE, Me.colGKM_POTRAZUJE, Me.colGKM_OPIS, Me.colGKM_OBRJED})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colGKM_ID
        '
        Me.colGKM_ID.Caption = "ID"
        Me.colGKM_ID.FieldName = "GKM_ID"
        Me.colGKM_ID.Name = "colGKM_ID"
        Me.colGKM_ID.OptionsColumn.AllowEdit = False
        Me.colGKM_ID.OptionsColumn.AllowFocus = False
        Me.colGKM_ID.OptionsColumn.FixedWidth = True
        Me.colGKM_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colGKM_ID.Width = 81
        '
        'colGKM_KONTO
        '
        Me.colGKM_KONTO.Caption = "konto"
        Me.colGKM_KONTO.FieldName = "GKM_KONTO"
        Me.colGKM_KONTO.Name = "colGKM_KONTO"
        Me.colGKM_KONTO.OptionsColumn.AllowEdit = False
        Me.colGKM_KONTO.OptionsColumn.AllowFocus = False
        Me.colGKM_KONTO.OptionsColumn.ShowInExpressionEditor = False
        Me.colGKM_KONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_KONTO.Visible = True
        Me.colGKM_KONTO.VisibleIndex = 0
        Me.colGKM_KONTO.Width = 55
        '
        'colGKM_PARTNER
        '
        Me.colGKM_PARTNER.Caption = "partner"
        Me.colGKM_PARTNER.FieldName = "GKM_PARTNER"
        Me.colGKM_PARTNER.Name = "colGKM_PARTNER"
        Me.colGKM_PARTNER.OptionsColumn.AllowEdit = False
        Me.colGKM_PARTNER.OptionsColumn.AllowFocus = False
        Me.colGKM_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_PARTNER.Visible = True
        Me.colGKM_PARTNER.VisibleIndex = 1
        Me.colGKM_PARTNER.Width = 50
        '
        'colGKM_VN
        '
        Me.colGKM_VN.Caption = "VN"
        Me.colGKM_VN.FieldName = "GKM_VN"
        Me.colGKM_VN.Name = "colGKM_VN"
        Me.colGKM_VN.OptionsColumn.AllowEdit = False
        Me.colGKM_VN.OptionsColumn.AllowFocus = False
        Me.colGKM_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_VN.Visible = True
        Me.colGKM_VN.VisibleIndex = 2
        Me.colGKM_VN.Width = 48
        '
        'colGKM_NALOG
        '
        Me.colGKM_NALOG.Caption = "nalog"
        Me.colGKM_NALOG.FieldName = "GKM_NALOG"
        Me.colGKM_NALOG.Name = "colGKM_NALOG"
        Me.colGKM_NALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_NALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_NALOG.Visible = True
        Me.colGKM_NALOG.VisibleIndex = 3
        Me.colGKM_NALOG.Width = 78
        '
        'colGKM_DATNALOG
        '
        Me.colGKM_DATNALOG.Caption = "datnalog"
        Me.colGKM_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colGKM_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colGKM_DATNALOG.FieldName = "GKM_DATNALOG"
        Me.colGKM_DATNALOG.Name = "colGKM_DATNALOG"
        Me.colGKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_DATNALOG.Visible = True
        Me.colGKM_DATNALOG.VisibleIndex = 4
        Me.colGKM_DATNALOG.Width = 92
        '
        'colGKM_DOK
        '
        Me.colGKM_DOK.Caption = "dok"
        Me.colGKM_DOK.FieldName = "GKM_DOK"
        Me.colGKM_DOK.Name = "colGKM_DOK"
        Me.colGKM_DOK.OptionsColumn.AllowEdit = False
        Me.colGKM_DOK.OptionsColumn.AllowFocus = False
        Me.colGKM_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_DOK.Visible = True
        Me.colGKM_DOK.VisibleIndex = 5
        '
        'colGKM_DATDOK
        '
        Me.colGKM_DATDOK.Caption = "datdok"
        Me.colGKM_DATDOK.DisplayFormat.FormatString = "d"
        Me.colGKM_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colGKM_DATDOK.FieldName = "GKM_DATDOK"
        Me.colGKM_DATDOK.Name = "colGKM_DATDOK"
        Me.colGKM_DATDOK.OptionsColumn.AllowEdit = False
        Me.colGKM_DATDOK.OptionsColumn.AllowFocus = False
        Me.colGKM_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_DATDOK.Visible = True
        Me.colGKM_DATDOK.VisibleIndex = 6
        Me.colGKM_DATDOK.Width = 55
        '
        'colGKM_DUGUJE
        '
        Me.colGKM_DUGUJE.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DUGUJE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_DUGUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DUGUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_DUGUJE.Caption = "duguje"
        Me.colGKM_DUGUJE.DisplayFormat.FormatString = "n2"
        Me.colGKM_DUGUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_DUGUJE.FieldName = "GKM_DUGUJE"
        Me.colGKM_DUGUJE.Name = "colGKM_DUGUJE"
        Me.colGKM_DUGUJE.OptionsColumn.AllowEdit = False
        Me.colGKM_DUGUJE.OptionsColumn.AllowFocus = False
        Me.colGKM_DUGUJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_DUGUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_DUGUJE", "{0:n2}")})
        Me.colGKM_DUGUJE.Visible = True
        Me.colGKM_DUGUJE.VisibleIndex = 7
        Me.colGKM_DUGUJE.Width = 55
        '
        'colGKM_POTRAZUJE
        '
        Me.colGKM_POTRAZUJE.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_POTRAZUJE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_POTRAZUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_POTRAZUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_POTRAZUJE.Caption = "potrazuje"
        Me.colGKM_POTRAZUJE.DisplayFormat.FormatString = "n2"
        Me.colGKM_POTRAZUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_POTRAZUJE.FieldName = "GKM_POTRAZUJE"
        Me.colGKM_POTRAZUJE.Name = "colGKM_POTRAZUJE"
        Me.colGKM_POTRAZUJE.OptionsColumn.AllowEdit = False
        Me.colGKM_POTRAZUJE.OptionsColumn.AllowFocus = False
        Me.colGKM_POTRAZUJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_POTRAZUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_POTRAZUJE", "{0:n2}")})
        Me.colGKM_POTRAZUJE.Visible = True
        Me.colGKM_POTRAZUJE.VisibleIndex = 8
        Me.colGKM_POTRAZUJE.Width = 63
        '
        'colGKM_OPIS
        '
        Me.colGKM_OPIS.Caption = "opis"
        Me.colGKM_OPIS.FieldName = "GKM_OPIS"
        Me.colGKM_OPIS.Name = "colGKM_OPIS"
        Me.colGKM_OPIS.OptionsColumn.AllowEdit = False
        Me.colGKM_OPIS.OptionsColumn.AllowFocus = False
        Me.colGKM_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGKM_OPIS.Visible = True
        Me.colGKM_OPIS.VisibleIndex = 9
        Me.colGKM_OPIS.Width = 101
        '
        'colGKM_OBRJED
        '
        Me.colGKM_OBRJED.Caption = "obrjed"
        Me.colGKM_OBRJED.FieldName = "GKM_OBRJED"
        Me.colGKM_OBRJED.Name = "colGKM_OBRJED"
        Me.colGKM_OBRJED.OptionsColumn.AllowEdit = False
        Me.colGKM_OBRJED.OptionsColumn.AllowFocus = False
        Me.colGKM_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colGKM_OBRJED.Visible = True
        Me.colGKM_OBRJED.VisibleIndex = 10
        '
        'REP_ImageCombo
        '
        Me.REP_ImageCombo.AutoHeight = False
        Me.REP_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.REP_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("txt", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.REP_ImageCombo.Name = "REP_ImageCombo"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(786, 496)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(786, 458)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 9
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(800, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 11
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(859, 70)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 6
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 12
        '
        'ObrtiPregled
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(894, 539)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.GCC)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ObrtiPregled"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObrtiPregled"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REP_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGKM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents REP_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_KONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_POTRAZUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents colGKM_DUGUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
End Class
