<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PartneriLimiti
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERTIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAXDUGTIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAXDUG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISKORISTENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOSTALO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAXDUGDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAXDUGTIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(11, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(722, 438)
        Me.GControl.TabIndex = 1
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPARTNER, Me.colPARTNERNAZIV, Me.colPARTNERTIP, Me.colPARTNERTIPPARTNERA, Me.colMAXDUGTIPNAZIV, Me.colMAXDUG, Me.colISKORISTENO, Me.colOSTALO, Me.colMAXDUGDATUM, Me.colMAXDUGTIP})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPARTNER, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPARTNER
        '
        Me.colPARTNER.Caption = "PARTNER"
        Me.colPARTNER.FieldName = "PARTNER"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsColumn.FixedWidth = True
        Me.colPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNER.Visible = True
        Me.colPARTNER.VisibleIndex = 0
        Me.colPARTNER.Width = 70
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.Caption = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 1
        Me.colPARTNERNAZIV.Width = 141
        '
        'colPARTNERTIP
        '
        Me.colPARTNERTIP.Caption = "PARTNERTIP"
        Me.colPARTNERTIP.FieldName = "PARTNERTIP"
        Me.colPARTNERTIP.Name = "colPARTNERTIP"
        Me.colPARTNERTIP.OptionsColumn.AllowEdit = False
        Me.colPARTNERTIP.OptionsColumn.AllowFocus = False
        Me.colPARTNERTIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERTIP.Visible = True
        Me.colPARTNERTIP.VisibleIndex = 2
        Me.colPARTNERTIP.Width = 88
        '
        'colPARTNERTIPPARTNERA
        '
        Me.colPARTNERTIPPARTNERA.Caption = "PARTNERTIPPARTNERA"
        Me.colPARTNERTIPPARTNERA.FieldName = "PARTNERTIPPARTNERA"
        Me.colPARTNERTIPPARTNERA.Name = "colPARTNERTIPPARTNERA"
        Me.colPARTNERTIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colPARTNERTIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colPARTNERTIPPARTNERA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERTIPPARTNERA.Visible = True
        Me.colPARTNERTIPPARTNERA.VisibleIndex = 3
        Me.colPARTNERTIPPARTNERA.Width = 50
        '
        'colMAXDUGTIPNAZIV
        '
        Me.colMAXDUGTIPNAZIV.Caption = "MAXDUGTIPNAZIV"
        Me.colMAXDUGTIPNAZIV.FieldName = "MAXDUGTIPNAZIV"
        Me.colMAXDUGTIPNAZIV.Name = "colMAXDUGTIPNAZIV"
        Me.colMAXDUGTIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colMAXDUGTIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colMAXDUGTIPNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMAXDUGTIPNAZIV.Visible = True
        Me.colMAXDUGTIPNAZIV.VisibleIndex = 4
        Me.colMAXDUGTIPNAZIV.Width = 88
        '
        'colMAXDUG
        '
        Me.colMAXDUG.AppearanceCell.Options.UseTextOptions = True
        Me.colMAXDUG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMAXDUG.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAXDUG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMAXDUG.Caption = "MAXDUG"
        Me.colMAXDUG.DisplayFormat.FormatString = "n2"
        Me.colMAXDUG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMAXDUG.FieldName = "MAXDUG"
        Me.colMAXDUG.Name = "colMAXDUG"
        Me.colMAXDUG.OptionsColumn.AllowEdit = False
        Me.colMAXDUG.OptionsColumn.AllowFocus = False
        Me.colMAXDUG.OptionsColumn.ShowInCustomizationForm = False
        Me.colMAXDUG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMAXDUG.Visible = True
        Me.colMAXDUG.VisibleIndex = 5
        Me.colMAXDUG.Width = 52
        '
        'colISKORISTENO
        '
        Me.colISKORISTENO.AppearanceCell.Options.UseTextOptions = True
        Me.colISKORISTENO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colISKORISTENO.AppearanceHeader.Options.UseTextOptions = True
        Me.colISKORISTENO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colISKORISTENO.Caption = "ISKORISTENO"
        Me.colISKORISTENO.DisplayFormat.FormatString = "n2"
        Me.colISKORISTENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colISKORISTENO.FieldName = "ISKORISTENO"
        Me.colISKORISTENO.Name = "colISKORISTENO"
        Me.colISKORISTENO.OptionsColumn.AllowEdit = False
        Me.colISKORISTENO.OptionsColumn.AllowFocus = False
        Me.colISKORISTENO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colISKORISTENO.Visible = True
        Me.colISKORISTENO.VisibleIndex = 6
        Me.colISKORISTENO.Width = 52
        '
        'colOSTALO
        '
        Me.colOSTALO.AppearanceCell.Options.UseTextOptions = True
        Me.colOSTALO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSTALO.AppearanceHeader.Options.UseTextOptions = True
        Me.colOSTALO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSTALO.Caption = "OSTALO"
        Me.colOSTALO.DisplayFormat.FormatString = "n2"
        Me.colOSTALO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOSTALO.FieldName = "OSTALO"
        Me.colOSTALO.Name = "colOSTALO"
        Me.colOSTALO.OptionsColumn.AllowEdit = False
        Me.colOSTALO.OptionsColumn.AllowFocus = False
        Me.colOSTALO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOSTALO.Visible = True
        Me.colOSTALO.VisibleIndex = 7
        Me.colOSTALO.Width = 56
        '
        'colMAXDUGDATUM
        '
        Me.colMAXDUGDATUM.AppearanceCell.Options.UseTextOptions = True
        Me.colMAXDUGDATUM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAXDUGDATUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAXDUGDATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAXDUGDATUM.Caption = "MAXDUGDATUM"
        Me.colMAXDUGDATUM.FieldName = "MAXDUGDATUM"
        Me.colMAXDUGDATUM.Name = "colMAXDUGDATUM"
        Me.colMAXDUGDATUM.OptionsColumn.AllowEdit = False
        Me.colMAXDUGDATUM.OptionsColumn.AllowFocus = False
        Me.colMAXDUGDATUM.OptionsColumn.ShowInCustomizationForm = False
        Me.colMAXDUGDATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMAXDUGDATUM.Visible = True
        Me.colMAXDUGDATUM.VisibleIndex = 8
        Me.colMAXDUGDATUM.Width = 60
        '
        'colMAXDUGTIP
        '
        Me.colMAXDUGTIP.Caption = "MAXDUGTIP"
        Me.colMAXDUGTIP.FieldName = "MAXDUGTIP"
        Me.colMAXDUGTIP.Name = "colMAXDUGTIP"
        Me.colMAXDUGTIP.OptionsColumn.AllowEdit = False
        Me.colMAXDUGTIP.OptionsColumn.AllowFocus = False
        Me.colMAXDUGTIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 458)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(637, 458)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 6
        Me.btnPrintaj.Text = "Printaj"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Partneri"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "lorneTra EDI"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Partneri"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Šifrarnik partneri"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Partneri"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "Šifrarnik-Partneri"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'PartneriLimiti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(744, 502)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(746, 534)
        Me.Name = "PartneriLimiti"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PartneriLimiti"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERTIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERTIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAXDUGTIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAXDUGDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAXDUG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISKORISTENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOSTALO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAXDUGTIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
