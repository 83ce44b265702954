Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKZatvaranjeDobVirmani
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRacun = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDANI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIznos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZatvoreno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOtvoreno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVirman = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBanka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbankaRAcun = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmdPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 595)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 51
        Me.btnIzlaz.Text = "exit"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(1076, 595)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 32)
        Me.btnSave.TabIndex = 50
        Me.btnSave.Text = "save"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1160, 577)
        Me.GControl.TabIndex = 49
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPartner, Me.colNaziv, Me.colRacun, Me.colDatum, Me.colDPO, Me.colDANI, Me.colIznos, Me.colZatvoreno, Me.colOtvoreno, Me.colVirman, Me.colBanka, Me.colbankaRAcun})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.GroupCount = 1
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VIRMAN", Me.colVirman, "{0:n2}", CType(0, Decimal))})
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNaziv, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPartner
        '
        Me.colPartner.Caption = "partner"
        Me.colPartner.FieldName = "PARTNER"
        Me.colPartner.Name = "colPartner"
        Me.colPartner.OptionsColumn.AllowEdit = False
        Me.colPartner.OptionsColumn.AllowFocus = False
        Me.colPartner.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colPartner.OptionsColumn.FixedWidth = True
        Me.colPartner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPartner.Visible = True
        Me.colPartner.VisibleIndex = 0
        Me.colPartner.Width = 81
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "naziv"
        Me.colNaziv.FieldName = "NAZIV"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.OptionsColumn.AllowEdit = False
        Me.colNaziv.OptionsColumn.AllowFocus = False
        Me.colNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 1
        Me.colNaziv.Width = 60
        '
        'colRacun
        '
        Me.colRacun.Caption = "racun"
        Me.colRacun.FieldName = "RACUN"
        Me.colRacun.Name = "colRacun"
        Me.colRacun.OptionsColumn.AllowEdit = False
        Me.colRacun.OptionsColumn.AllowFocus = False
        Me.colRacun.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRacun.Visible = True
        Me.colRacun.VisibleIndex = 1
        Me.colRacun.Width = 113
        '
        'colDatum
        '
        Me.colDatum.Caption = "datum"
        Me.colDatum.FieldName = "DATUM"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.OptionsColumn.AllowEdit = False
        Me.colDatum.OptionsColumn.AllowFocus = False
        Me.colDatum.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 2
        Me.colDatum.Width = 118
        '
        'colDPO
        '
        Me.colDPO.Caption = "dpo"
        Me.colDPO.FieldName = "DPO"
        Me.colDPO.Name = "colDPO"
        Me.colDPO.OptionsColumn.AllowEdit = False
        Me.colDPO.OptionsColumn.AllowFocus = False
        Me.colDPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDPO.Visible = True
        Me.colDPO.VisibleIndex = 3
        Me.colDPO.Width = 104
        '
        'colDANI
        '
        Me.colDANI.AppearanceHeader.Options.UseTextOptions = True
        Me.colDANI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDANI.Caption = "dani"
        Me.colDANI.DisplayFormat.FormatString = "n2"
        Me.colDANI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDANI.FieldName = "DANI"
        Me.colDANI.Name = "colDANI"
        Me.colDANI.OptionsColumn.AllowEdit = False
        Me.colDANI.OptionsColumn.AllowFocus = False
        Me.colDANI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colDANI.Visible = True
        Me.colDANI.VisibleIndex = 4
        Me.colDANI.Width = 104
        '
        'colIznos
        '
        Me.colIznos.AppearanceHeader.Options.UseTextOptions = True
        Me.colIznos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIznos.Caption = "iznos"
        Me.colIznos.DisplayFormat.FormatString = "n2"
        Me.colIznos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIznos.FieldName = "IZNOS"
        Me.colIznos.Name = "colIznos"
        Me.colIznos.OptionsColumn.AllowEdit = False
        Me.colIznos.OptionsColumn.AllowFocus = False
        Me.colIznos.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colIznos.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZNOS", "{0:n2}")})
        Me.colIznos.Visible = True
        Me.colIznos.VisibleIndex = 5
        Me.colIznos.Width = 104
        '
        'colZatvoreno
        '
        Me.colZatvoreno.AppearanceHeader.Options.UseTextOptions = True
        Me.colZatvoreno.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZatvoreno.Caption = "zatvoreno"
        Me.colZatvoreno.DisplayFormat.FormatString = "n2"
        Me.colZatvoreno.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZatvoreno.FieldName = "ZATVORENO"
        Me.colZatvoreno.Name = "colZatvoreno"
        Me.colZatvoreno.OptionsColumn.AllowEdit = False
        Me.colZatvoreno.OptionsColumn.AllowFocus = False
        Me.colZatvoreno.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZatvoreno.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ZATVORENO", "{0:n2}")})
        Me.colZatvoreno.Visible = True
        Me.colZatvoreno.VisibleIndex = 6
        Me.colZatvoreno.Width = 104
        '
        'colOtvoreno
        '
        Me.colOtvoreno.AppearanceHeader.Options.UseTextOptions = True
        Me.colOtvoreno.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOtvoreno.Caption = "otvoreno"
        Me.colOtvoreno.DisplayFormat.FormatString = "n2"
        Me.colOtvoreno.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOtvoreno.FieldName = "OTVORENO"
        Me.colOtvoreno.Name = "colOtvoreno"
        Me.colOtvoreno.OptionsColumn.AllowEdit = False
        Me.colOtvoreno.OptionsColumn.AllowFocus = False
        Me.colOtvoreno.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOtvoreno.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OTVORENO", "{0:n2}")})
        Me.colOtvoreno.Visible = True
        Me.colOtvoreno.VisibleIndex = 7
        Me.colOtvoreno.Width = 104
        '
        'colVirman
        '
        Me.colVirman.AppearanceHeader.Options.UseTextOptions = True
        Me.colVirman.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVirman.Caption = "virman"
        Me.colVirman.DisplayFormat.FormatString = "n2"
        Me.colVirman.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVirman.FieldName = "VIRMAN"
        Me.colVirman.Name = "colVirman"
        Me.colVirman.OptionsColumn.AllowEdit = False
        Me.colVirman.OptionsColumn.AllowFocus = False
        Me.colVirman.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVirman.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "VIRMAN", "{0:n2}")})
        Me.colVirman.Visible = True
        Me.colVirman.VisibleIndex = 8
        Me.colVirman.Width = 104
        '
        'colBanka
        '
        Me.colBanka.Caption = "banka"
        Me.colBanka.FieldName = "BANKA"
        Me.colBanka.Name = "colBanka"
        Me.colBanka.OptionsColumn.AllowEdit = False
        Me.colBanka.OptionsColumn.AllowFocus = False
        Me.colBanka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colBanka.Visible = True
        Me.colBanka.VisibleIndex = 9
        Me.colBanka.Width = 104
        '
        'colbankaRAcun
        '
        Me.colbankaRAcun.Caption = "banka racun"
        Me.colbankaRAcun.FieldName = "BANKARACUN"
        Me.colbankaRAcun.Name = "colbankaRAcun"
        Me.colbankaRAcun.OptionsColumn.AllowEdit = False
        Me.colbankaRAcun.OptionsColumn.AllowFocus = False
        Me.colbankaRAcun.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colbankaRAcun.Visible = True
        Me.colbankaRAcun.VisibleIndex = 10
        Me.colbankaRAcun.Width = 116
        '
        'cmdPrintaj
        '
        Me.cmdPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPrintaj.Location = New System.Drawing.Point(974, 595)
        Me.cmdPrintaj.Name = "cmdPrintaj"
        Me.cmdPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.cmdPrintaj.TabIndex = 52
        Me.cmdPrintaj.Text = "printaj"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software Ltd"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'GKZatvaranjeDobVirmani
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1184, 639)
        Me.Controls.Add(Me.cmdPrintaj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKZatvaranjeDobVirmani"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKZatvaranjeDobVirmani"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPartner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRacun As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDANI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIznos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZatvoreno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOtvoreno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVirman As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colBanka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbankaRAcun As DevExpress.XtraGrid.Columns.GridColumn
End Class
