<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DospPotDokForm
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
        Me.colKUPAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRACUN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZNOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZATVORENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOSTALO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.btnOsvjezi = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.ceObrJed = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 40)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(932, 562)
        Me.GControl.TabIndex = 11
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKUPAC, Me.colP_NAZIV, Me.colRACUN, Me.colDATUM, Me.colDPO, Me.colOBRJED, Me.colIZNOS, Me.colZATVORENO, Me.colOSTALO})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colKUPAC
        '
        Me.colKUPAC.Caption = "Kupac"
        Me.colKUPAC.FieldName = "KUPAC"
        Me.colKUPAC.Name = "colKUPAC"
        Me.colKUPAC.OptionsColumn.AllowEdit = False
        Me.colKUPAC.OptionsColumn.AllowFocus = False
        Me.colKUPAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKUPAC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.List
        Me.colKUPAC.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "KUPAC", "{0}")})
        Me.colKUPAC.Visible = True
        Me.colKUPAC.VisibleIndex = 0
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.Caption = "Naziv"
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.List
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        '
        'colRACUN
        '
        Me.colRACUN.Caption = "Račun"
        Me.colRACUN.FieldName = "RACUN"
        Me.colRACUN.Name = "colRACUN"
        Me.colRACUN.OptionsColumn.AllowEdit = False
        Me.colRACUN.OptionsColumn.AllowFocus = False
        Me.colRACUN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colRACUN.Visible = True
        Me.colRACUN.VisibleIndex = 2
        '
        'colDATUM
        '
        Me.colDATUM.Caption = "Datum"
        Me.colDATUM.DisplayFormat.FormatString = "d"
        Me.colDATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDATUM.FieldName = "DATUM"
        Me.colDATUM.Name = "colDATUM"
        Me.colDATUM.OptionsColumn.AllowEdit = False
        Me.colDATUM.OptionsColumn.AllowFocus = False
        Me.colDATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colDATUM.Visible = True
        Me.colDATUM.VisibleIndex = 3
        '
        'colDPO
        '
        Me.colDPO.Caption = "DPO/DVO"
        Me.colDPO.DisplayFormat.FormatString = "d"
        Me.colDPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDPO.FieldName = "DPO"
        Me.colDPO.Name = "colDPO"
        Me.colDPO.OptionsColumn.AllowEdit = False
        Me.colDPO.OptionsColumn.AllowFocus = False
        Me.colDPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colDPO.Visible = True
        Me.colDPO.VisibleIndex = 4
        '
        'colOBRJED
        '
        Me.colOBRJED.Caption = "Obr. Jednica"
        Me.colOBRJED.FieldName = "OBRJED"
        Me.colOBRJED.Name = "colOBRJED"
        Me.colOBRJED.OptionsColumn.AllowEdit = False
        Me.colOBRJED.OptionsColumn.AllowFocus = False
        Me.colOBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJED.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.List
        Me.colOBRJED.Visible = True
        Me.colOBRJED.VisibleIndex = 5
        '
        'colIZNOS
        '
        Me.colIZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZNOS.Caption = "Iznos"
        Me.colIZNOS.DisplayFormat.FormatString = "n2"
        Me.colIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZNOS.FieldName = "IZNOS"
        Me.colIZNOS.Name = "colIZNOS"
        Me.colIZNOS.OptionsColumn.AllowEdit = False
        Me.colIZNOS.OptionsColumn.AllowFocus = False
        Me.colIZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colIZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZNOS", "{0:n2}")})
        Me.colIZNOS.Visible = True
        Me.colIZNOS.VisibleIndex = 6
        '
        'colZATVORENO
        '
        Me.colZATVORENO.AppearanceCell.Options.UseTextOptions = True
        Me.colZATVORENO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZATVORENO.AppearanceHeader.Options.UseTextOptions = True
        Me.colZATVORENO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZATVORENO.Caption = "Zatvoreno"
        Me.colZATVORENO.DisplayFormat.FormatString = "n2"
        Me.colZATVORENO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZATVORENO.FieldName = "ZATVORENO"
        Me.colZATVORENO.Name = "colZATVORENO"
        Me.colZATVORENO.OptionsColumn.AllowEdit = False
        Me.colZATVORENO.OptionsColumn.AllowFocus = False
        Me.colZATVORENO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colZATVORENO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ZATVORENO", "{0:n2}")})
        Me.colZATVORENO.Visible = True
        Me.colZATVORENO.VisibleIndex = 7
        '
        'colOSTALO
        '
        Me.colOSTALO.AppearanceCell.Options.UseTextOptions = True
        Me.colOSTALO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSTALO.AppearanceHeader.Options.UseTextOptions = True
        Me.colOSTALO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOSTALO.Caption = "Ostalo"
        Me.colOSTALO.DisplayFormat.FormatString = "n2"
        Me.colOSTALO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOSTALO.FieldName = "OSTALO"
        Me.colOSTALO.Name = "colOSTALO"
        Me.colOSTALO.OptionsColumn.AllowEdit = False
        Me.colOSTALO.OptionsColumn.AllowFocus = False
        Me.colOSTALO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colOSTALO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OSTALO", "{0:n2}")})
        Me.colOSTALO.Visible = True
        Me.colOSTALO.VisibleIndex = 8
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(101, 14)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Properties.MaxLength = 13
        Me.txtKupac.Size = New System.Drawing.Size(100, 20)
        Me.txtKupac.TabIndex = 13
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(12, 17)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(29, 13)
        Me.lblPartner.TabIndex = 12
        Me.lblPartner.Text = "Kupac"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(393, 15)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(67, 13)
        Me.lblDatum.TabIndex = 19
        Me.lblDatum.Text = "Stanje na dan"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(466, 12)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 55, 53, 0)
        Me.deDatum.Size = New System.Drawing.Size(114, 20)
        Me.deDatum.TabIndex = 20
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Location = New System.Drawing.Point(880, 12)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(64, 22)
        Me.btnOsvjezi.TabIndex = 21
        Me.btnOsvjezi.Text = "..."
        Me.btnOsvjezi.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(810, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(64, 22)
        Me.btnPrint.TabIndex = 22
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Nacini placanja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Nacini placanja"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Nacini placanja"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'ceObrJed
        '
        Me.ceObrJed.Location = New System.Drawing.Point(207, 14)
        Me.ceObrJed.Name = "ceObrJed"
        Me.ceObrJed.Properties.Caption = "po Obr. Jedinici"
        Me.ceObrJed.Size = New System.Drawing.Size(104, 20)
        Me.ceObrJed.TabIndex = 23
        '
        'DospPotDokForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(956, 614)
        Me.Controls.Add(Me.ceObrJed)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.txtKupac)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DospPotDokForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dospjela potraživanja po Dokumentu"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnOsvjezi As System.Windows.Forms.Button
    Friend WithEvents colRACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZATVORENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOSTALO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colKUPAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceObrJed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
End Class
