<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StalnaServisiForm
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
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_DATUMNAB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSS_NOMGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDUG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrihvati = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.lblOdDat = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDat = New DevExpress.XtraEditors.DateEdit()
        Me.lblDoDat = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDat = New DevExpress.XtraEditors.DateEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 38)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(768, 478)
        Me.GControl.TabIndex = 12
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSS_SIFRA, Me.colSS_NAZIV, Me.colSS_DATUMNAB, Me.colOJ_NAZIV, Me.colSS_NOMGRUPA, Me.colDUG, Me.colPOT, Me.colSAL})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSS_SIFRA
        '
        Me.colSS_SIFRA.FieldName = "SS_SIFRA"
        Me.colSS_SIFRA.Name = "colSS_SIFRA"
        Me.colSS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colSS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colSS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSS_SIFRA.Visible = True
        Me.colSS_SIFRA.VisibleIndex = 0
        Me.colSS_SIFRA.Width = 80
        '
        'colSS_NAZIV
        '
        Me.colSS_NAZIV.FieldName = "SS_NAZIV"
        Me.colSS_NAZIV.Name = "colSS_NAZIV"
        Me.colSS_NAZIV.OptionsColumn.AllowEdit = False
        Me.colSS_NAZIV.OptionsColumn.AllowFocus = False
        Me.colSS_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_NAZIV.Visible = True
        Me.colSS_NAZIV.VisibleIndex = 1
        Me.colSS_NAZIV.Width = 80
        '
        'colSS_DATUMNAB
        '
        Me.colSS_DATUMNAB.DisplayFormat.FormatString = "d"
        Me.colSS_DATUMNAB.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSS_DATUMNAB.FieldName = "SS_DATUMNAB"
        Me.colSS_DATUMNAB.Name = "colSS_DATUMNAB"
        Me.colSS_DATUMNAB.OptionsColumn.AllowEdit = False
        Me.colSS_DATUMNAB.OptionsColumn.AllowFocus = False
        Me.colSS_DATUMNAB.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSS_DATUMNAB.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colSS_DATUMNAB.Visible = True
        Me.colSS_DATUMNAB.VisibleIndex = 2
        Me.colSS_DATUMNAB.Width = 80
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOJ_NAZIV.Visible = True
        Me.colOJ_NAZIV.VisibleIndex = 3
        Me.colOJ_NAZIV.Width = 80
        '
        'colSS_NOMGRUPA
        '
        Me.colSS_NOMGRUPA.FieldName = "SS_NOMGRUPA"
        Me.colSS_NOMGRUPA.Name = "colSS_NOMGRUPA"
        Me.colSS_NOMGRUPA.OptionsColumn.AllowEdit = False
        Me.colSS_NOMGRUPA.OptionsColumn.AllowFocus = False
        Me.colSS_NOMGRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSS_NOMGRUPA.Visible = True
        Me.colSS_NOMGRUPA.VisibleIndex = 4
        Me.colSS_NOMGRUPA.Width = 80
        '
        'colDUG
        '
        Me.colDUG.AppearanceCell.Options.UseTextOptions = True
        Me.colDUG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDUG.AppearanceHeader.Options.UseTextOptions = True
        Me.colDUG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDUG.DisplayFormat.FormatString = "n2"
        Me.colDUG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDUG.FieldName = "DUG"
        Me.colDUG.Name = "colDUG"
        Me.colDUG.OptionsColumn.AllowEdit = False
        Me.colDUG.OptionsColumn.AllowFocus = False
        Me.colDUG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colDUG.Visible = True
        Me.colDUG.VisibleIndex = 5
        Me.colDUG.Width = 80
        '
        'colPOT
        '
        Me.colPOT.AppearanceCell.Options.UseTextOptions = True
        Me.colPOT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPOT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPOT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPOT.DisplayFormat.FormatString = "n2"
        Me.colPOT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOT.FieldName = "POT"
        Me.colPOT.Name = "colPOT"
        Me.colPOT.OptionsColumn.AllowEdit = False
        Me.colPOT.OptionsColumn.AllowFocus = False
        Me.colPOT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOT.Visible = True
        Me.colPOT.VisibleIndex = 6
        Me.colPOT.Width = 80
        '
        'colSAL
        '
        Me.colSAL.AppearanceCell.Options.UseTextOptions = True
        Me.colSAL.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSAL.AppearanceHeader.Options.UseTextOptions = True
        Me.colSAL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSAL.DisplayFormat.FormatString = "n2"
        Me.colSAL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSAL.FieldName = "SAL"
        Me.colSAL.Name = "colSAL"
        Me.colSAL.OptionsColumn.AllowEdit = False
        Me.colSAL.OptionsColumn.AllowFocus = False
        Me.colSAL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSAL.Visible = True
        Me.colSAL.VisibleIndex = 7
        Me.colSAL.Width = 93
        '
        'btnPrihvati
        '
        Me.btnPrihvati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrihvati.Location = New System.Drawing.Point(684, 522)
        Me.btnPrihvati.Name = "btnPrihvati"
        Me.btnPrihvati.Size = New System.Drawing.Size(96, 32)
        Me.btnPrihvati.TabIndex = 13
        Me.btnPrihvati.Text = "prihvati"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 522)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        '
        'lblOdDat
        '
        Me.lblOdDat.Location = New System.Drawing.Point(12, 15)
        Me.lblOdDat.Name = "lblOdDat"
        Me.lblOdDat.Size = New System.Drawing.Size(41, 13)
        Me.lblOdDat.TabIndex = 16
        Me.lblOdDat.Text = "lblOdDat"
        '
        'deOdDat
        '
        Me.deOdDat.EditValue = Nothing
        Me.deOdDat.EnterMoveNextControl = True
        Me.deOdDat.Location = New System.Drawing.Point(129, 12)
        Me.deOdDat.Name = "deOdDat"
        Me.deOdDat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDat.Properties.Mask.EditMask = ""
        Me.deOdDat.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDat.Properties.MaxLength = 100
        Me.deOdDat.Size = New System.Drawing.Size(142, 20)
        Me.deOdDat.TabIndex = 15
        '
        'lblDoDat
        '
        Me.lblDoDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDoDat.Location = New System.Drawing.Point(521, 15)
        Me.lblDoDat.Name = "lblDoDat"
        Me.lblDoDat.Size = New System.Drawing.Size(40, 13)
        Me.lblDoDat.TabIndex = 18
        Me.lblDoDat.Text = "lblDoDat"
        '
        'deDoDat
        '
        Me.deDoDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDoDat.EditValue = Nothing
        Me.deDoDat.EnterMoveNextControl = True
        Me.deDoDat.Location = New System.Drawing.Point(638, 12)
        Me.deDoDat.Name = "deDoDat"
        Me.deDoDat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDat.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDat.Properties.Mask.EditMask = ""
        Me.deDoDat.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDat.Properties.MaxLength = 100
        Me.deDoDat.Size = New System.Drawing.Size(142, 20)
        Me.deDoDat.TabIndex = 17
        '
        'StalnaServisiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.lblDoDat)
        Me.Controls.Add(Me.deDoDat)
        Me.Controls.Add(Me.lblOdDat)
        Me.Controls.Add(Me.deOdDat)
        Me.Controls.Add(Me.btnPrihvati)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(794, 598)
        Me.Name = "StalnaServisiForm"
        Me.ShowInTaskbar = False
        Me.Text = "StalnaServisiForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDat.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_DATUMNAB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSS_NOMGRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDUG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrihvati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblOdDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDat As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDoDat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDat As DevExpress.XtraEditors.DateEdit
End Class
