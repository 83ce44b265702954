Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DnevnaKontrolaRokova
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
        Me.GCFAZ = New DevExpress.XtraGrid.GridControl()
        Me.GVFAZ = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdModify = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCFAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVFAZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCFAZ
        '
        Me.GCFAZ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GCFAZ.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCFAZ.Location = New System.Drawing.Point(11, 42)
        Me.GCFAZ.MainView = Me.GVFAZ
        Me.GCFAZ.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GCFAZ.Name = "GCFAZ"
        Me.GCFAZ.Size = New System.Drawing.Size(995, 469)
        Me.GCFAZ.TabIndex = 13
        Me.GCFAZ.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVFAZ})
        '
        'GVFAZ
        '
        Me.GVFAZ.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_SKLADISTE, Me.colVD, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colPARTNER, Me.colRMZ_VD, Me.colRMS_ID, Me.colRMS_ULAZ, Me.colRMS_IZLAZ, Me.colRMS_ROK, Me.colSTATUS, Me.colRMS_SIFRA, Me.colART_NAZIV})
        Me.GVFAZ.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVFAZ.GridControl = Me.GCFAZ
        Me.GVFAZ.Name = "GVFAZ"
        Me.GVFAZ.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVFAZ.OptionsLayout.StoreAllOptions = True
        Me.GVFAZ.OptionsLayout.StoreAppearance = True
        Me.GVFAZ.OptionsNavigation.UseTabKey = False
        Me.GVFAZ.OptionsView.ShowAutoFilterRow = True
        Me.GVFAZ.OptionsView.ShowFooter = True
        Me.GVFAZ.OptionsView.ShowGroupPanel = False
        Me.GVFAZ.OptionsView.ShowIndicator = False
        Me.GVFAZ.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "fazid"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.FixedWidth = True
        Me.colRMZ_ID.Width = 40
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.Caption = "skladiste"
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_SKLADISTE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 0
        Me.colRMZ_SKLADISTE.Width = 60
        '
        'colVD
        '
        Me.colVD.Caption = "vd"
        Me.colVD.FieldName = "VD"
        Me.colVD.Name = "colVD"
        Me.colVD.OptionsColumn.AllowEdit = False
        Me.colVD.OptionsColumn.AllowFocus = False
        Me.colVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colVD.Visible = True
        Me.colVD.VisibleIndex = 1
        Me.colVD.Width = 144
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.Caption = "dok"
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 2
        Me.colRMZ_DOK.Width = 91
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.Caption = "datdok"
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 3
        Me.colRMZ_DATDOK.Width = 63
        '
        'colPARTNER
        '
        Me.colPARTNER.Caption = "partner"
        Me.colPARTNER.FieldName = "PARTNER"
        Me.colPARTNER.Name = "colPARTNER"
        Me.colPARTNER.OptionsColumn.AllowEdit = False
        Me.colPARTNER.OptionsColumn.AllowFocus = False
        Me.colPARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNER.Visible = True
        Me.colPARTNER.VisibleIndex = 4
        Me.colPARTNER.Width = 133
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "vdID"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_VD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "rms_id"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.Caption = "rms_ulaz"
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMS_ULAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.[Sum])})
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 5
        Me.colRMS_ULAZ.Width = 84
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.Caption = "rms_izalz"
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMS_IZLAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.[Sum])})
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 6
        Me.colRMS_IZLAZ.Width = 84
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMS_ROK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_ROK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ROK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMS_ROK.Caption = "rms_rok"
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ROK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMS_ROK.Visible = True
        Me.colRMS_ROK.VisibleIndex = 7
        Me.colRMS_ROK.Width = 91
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "Status"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.OptionsColumn.AllowEdit = False
        Me.colSTATUS.OptionsColumn.AllowFocus = False
        Me.colSTATUS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSTATUS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSTATUS.Visible = True
        Me.colSTATUS.VisibleIndex = 8
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "Šifra"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 9
        Me.colRMS_SIFRA.Width = 60
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "Naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 10
        Me.colART_NAZIV.Width = 100
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(55, 12)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 56, 47, 0)
        Me.deDatum.Size = New System.Drawing.Size(126, 20)
        Me.deDatum.TabIndex = 15
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(14, 15)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(35, 13)
        Me.lblDatum.TabIndex = 14
        Me.lblDatum.Text = "Datum:"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(113, 521)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 32)
        Me.btnPrint.TabIndex = 25
        Me.btnPrint.Text = "btnPrint"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(14, 521)
        Me.btnIzlaz.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 24
        Me.btnIzlaz.Text = "izlaz"
        '
        'cmdModify
        '
        Me.cmdModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdModify.Location = New System.Drawing.Point(911, 521)
        Me.cmdModify.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdModify.Name = "cmdModify"
        Me.cmdModify.Size = New System.Drawing.Size(95, 32)
        Me.cmdModify.TabIndex = 23
        Me.cmdModify.Text = "modify"
        '
        'DnevnaKontrolaRokova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1017, 565)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.cmdModify)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.GCFAZ)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DnevnaKontrolaRokova"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DnevnaKontrolaRokova"
        CType(Me.GCFAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVFAZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCFAZ As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVFAZ As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdModify As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
End Class
