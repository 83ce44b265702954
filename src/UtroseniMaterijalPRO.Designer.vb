Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UtroseniMaterijalPRO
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
        Me.components = New System.ComponentModel.Container()
        Me.lblOdDat = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDat = New DevExpress.XtraEditors.DateEdit()
        Me.deDoDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDan = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSIFRA_MAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV_MAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJM_MAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZ_MAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIFRA_PRO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV_PRO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJM_PRO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colULAZ_PRO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.btnOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.deOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(11, 14)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(41, 13)
        Me.lblOdDat.TabIndex = 115
        Me.lblOdDat.Text = "lblOdDat"
        '
        'deOdDat
        '
        Me.deOdDat.EditValue = Nothing
        Me.deOdDat.EnterMoveNextControl = True
        Me.deOdDat.Location = New System.Drawing.Point(86, 11)
        Me.deOdDat.Name = "deOdDat"
        Me.deOdDat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDat.Properties.Mask.EditMask = ""
        Me.deOdDat.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDat.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDat.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDat.Size = New System.Drawing.Size(118, 20)
        Me.deOdDat.TabIndex = 0
        '
        'deDoDat
        '
        Me.deDoDat.EditValue = Nothing
        Me.deDoDat.EnterMoveNextControl = True
        Me.deDoDat.Location = New System.Drawing.Point(86, 33)
        Me.deDoDat.Name = "deDoDat"
        Me.deDoDat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDat.Properties.Mask.EditMask = ""
        Me.deDoDat.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDat.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDat.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deDoDat.Size = New System.Drawing.Size(118, 20)
        Me.deDoDat.TabIndex = 1
        '
        'lblDoDan
        '
        Me.lblDoDan.Location = New System.Drawing.Point(11, 36)
        Me.lblDoDan.Name = "lblDoDan"
        Me.lblDoDan.Size = New System.Drawing.Size(42, 13)
        Me.lblDoDan.TabIndex = 111
        Me.lblDoDan.Text = "lblDoDan"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 556)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 11
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(999, 556)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 10
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(11, 59)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1085, 491)
        Me.GControl.TabIndex = 6
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSIFRA_MAT, Me.colNAZIV_MAT, Me.colJM_MAT, Me.colIZLAZ_MAT, Me.colSIFRA_PRO, Me.colNAZIV_PRO, Me.colJM_PRO, Me.colULAZ_PRO})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSIFRA_MAT
        '
        Me.colSIFRA_MAT.Caption = "SIFRA_MAT"
        Me.colSIFRA_MAT.FieldName = "SIFRA_MAT"
        Me.colSIFRA_MAT.Name = "colSIFRA_MAT"
        Me.colSIFRA_MAT.OptionsColumn.AllowEdit = False
        Me.colSIFRA_MAT.OptionsColumn.AllowFocus = False
        Me.colSIFRA_MAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSIFRA_MAT.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSIFRA_MAT.Visible = True
        Me.colSIFRA_MAT.VisibleIndex = 0
        Me.colSIFRA_MAT.Width = 98
        '
        'colNAZIV_MAT
        '
        Me.colNAZIV_MAT.Caption = "NAZIV_MAT"
        Me.colNAZIV_MAT.FieldName = "NAZIV_MAT"
        Me.colNAZIV_MAT.Name = "colNAZIV_MAT"
        Me.colNAZIV_MAT.OptionsColumn.AllowEdit = False
        Me.colNAZIV_MAT.OptionsColumn.AllowFocus = False
        Me.colNAZIV_MAT.OptionsColumn.FixedWidth = True
        Me.colNAZIV_MAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV_MAT.Visible = True
        Me.colNAZIV_MAT.VisibleIndex = 1
        Me.colNAZIV_MAT.Width = 237
        '
        'colJM_MAT
        '
        Me.colJM_MAT.Caption = "JM_MAT"
        Me.colJM_MAT.FieldName = "JM_MAT"
        Me.colJM_MAT.Name = "colJM_MAT"
        Me.colJM_MAT.OptionsColumn.AllowEdit = False
        Me.colJM_MAT.OptionsColumn.AllowFocus = False
        Me.colJM_MAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colJM_MAT.Visible = True
        Me.colJM_MAT.VisibleIndex = 2
        Me.colJM_MAT.Width = 60
        '
        'colIZLAZ_MAT
        '
        Me.colIZLAZ_MAT.AppearanceCell.Options.UseTextOptions = True
        Me.colIZLAZ_MAT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZ_MAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZ_MAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZ_MAT.Caption = "IZLAZ_MAT"
        Me.colIZLAZ_MAT.DisplayFormat.FormatString = "n2"
        Me.colIZLAZ_MAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZ_MAT.FieldName = "IZLAZ_MAT"
        Me.colIZLAZ_MAT.Name = "colIZLAZ_MAT"
        Me.colIZLAZ_MAT.OptionsColumn.AllowEdit = False
        Me.colIZLAZ_MAT.OptionsColumn.AllowFocus = False
        Me.colIZLAZ_MAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colIZLAZ_MAT.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZLAZ_MAT", "{0:n2}")})
        Me.colIZLAZ_MAT.Visible = True
        Me.colIZLAZ_MAT.VisibleIndex = 3
        Me.colIZLAZ_MAT.Width = 126
        '
        'colSIFRA_PRO
        '
        Me.colSIFRA_PRO.Caption = "SIFRA_PRO"
        Me.colSIFRA_PRO.FieldName = "SIFRA_PRO"
        Me.colSIFRA_PRO.Name = "colSIFRA_PRO"
        Me.colSIFRA_PRO.OptionsColumn.AllowEdit = False
        Me.colSIFRA_PRO.OptionsColumn.AllowFocus = False
        Me.colSIFRA_PRO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colSIFRA_PRO.Visible = True
        Me.colSIFRA_PRO.VisibleIndex = 4
        Me.colSIFRA_PRO.Width = 83
        '
        'colNAZIV_PRO
        '
        Me.colNAZIV_PRO.Caption = "NAZIV_PRO"
        Me.colNAZIV_PRO.FieldName = "NAZIV_PRO"
        Me.colNAZIV_PRO.Name = "colNAZIV_PRO"
        Me.colNAZIV_PRO.OptionsColumn.AllowEdit = False
        Me.colNAZIV_PRO.OptionsColumn.AllowFocus = False
        Me.colNAZIV_PRO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV_PRO.Visible = True
        Me.colNAZIV_PRO.VisibleIndex = 5
        Me.colNAZIV_PRO.Width = 271
        '
        'colJM_PRO
        '
        Me.colJM_PRO.Caption = "JM_PRO"
        Me.colJM_PRO.FieldName = "JM_PRO"
        Me.colJM_PRO.Name = "colJM_PRO"
        Me.colJM_PRO.OptionsColumn.AllowEdit = False
        Me.colJM_PRO.OptionsColumn.AllowFocus = False
        Me.colJM_PRO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colJM_PRO.Visible = True
        Me.colJM_PRO.VisibleIndex = 6
        Me.colJM_PRO.Width = 61
        '
        'colULAZ_PRO
        '
        Me.colULAZ_PRO.AppearanceCell.Options.UseTextOptions = True
        Me.colULAZ_PRO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZ_PRO.AppearanceHeader.Options.UseTextOptions = True
        Me.colULAZ_PRO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZ_PRO.Caption = "ULAZ_PRO"
        Me.colULAZ_PRO.DisplayFormat.FormatString = "n2"
        Me.colULAZ_PRO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colULAZ_PRO.FieldName = "ULAZ_PRO"
        Me.colULAZ_PRO.Name = "colULAZ_PRO"
        Me.colULAZ_PRO.OptionsColumn.AllowEdit = False
        Me.colULAZ_PRO.OptionsColumn.AllowFocus = False
        Me.colULAZ_PRO.OptionsColumn.ShowInCustomizationForm = False
        Me.colULAZ_PRO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colULAZ_PRO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ULAZ_PRO", "{0:n2}")})
        Me.colULAZ_PRO.Visible = True
        Me.colULAZ_PRO.VisibleIndex = 7
        Me.colULAZ_PRO.Width = 145
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(287, 23)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.Appearance.Options.UseFont = True
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(90, 20)
        Me.txtSifra.TabIndex = 3
        Me.txtSifra.Tag = "lblPartner"
        '
        'lbnSifra
        '
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Location = New System.Drawing.Point(383, 26)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(36, 13)
        Me.lbnSifra.TabIndex = 118
        Me.lbnSifra.Text = "lbnSifra"
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifra.Appearance.Options.UseFont = True
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSifra.Location = New System.Drawing.Point(231, 26)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 117
        Me.lblSifra.Text = "lblSifra"
        '
        'rgVrsta
        '
        Me.rgVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgVrsta.EditValue = CType(0, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(823, 18)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Columns = 3
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "materijal"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "proizvod")})
        Me.rgVrsta.Size = New System.Drawing.Size(171, 29)
        Me.rgVrsta.TabIndex = 5
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Appearance.Options.UseTextOptions = True
        Me.btnOsvjezi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOsvjezi.Location = New System.Drawing.Point(1000, 17)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(96, 32)
        Me.btnOsvjezi.TabIndex = 4
        Me.btnOsvjezi.Text = "osvjezi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'UtroseniMaterijalPRO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1107, 598)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lbnSifra)
        Me.Controls.Add(Me.lblSifra)
        Me.Controls.Add(Me.lblOdDat)
        Me.Controls.Add(Me.deOdDat)
        Me.Controls.Add(Me.deDoDat)
        Me.Controls.Add(Me.lblDoDan)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UtroseniMaterijalPRO"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UtroseniMaterijalPRO"
        CType(Me.deOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDoDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSIFRA_MAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV_MAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZLAZ_MAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colULAZ_PRO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV_PRO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJM_MAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIFRA_PRO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colJM_PRO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
