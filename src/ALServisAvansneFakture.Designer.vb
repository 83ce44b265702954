<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALServisAvansneFakture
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
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ALServisAvansneFakture))
            Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
            Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
            Me.GControl = New DevExpress.XtraGrid.GridControl()
            Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.colP_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.colSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.colP_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
            Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
            Me.cbisFibula = New DevExpress.XtraEditors.CheckEdit()
            Me.deDatum = New DevExpress.XtraEditors.DateEdit()
            Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
            Me.cmdDatum = New DevExpress.XtraEditors.SimpleButton()
            Me.colTIP = New DevExpress.XtraGrid.Columns.GridColumn()
            CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.cbisFibula.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'btnKreiraj
            '
            Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.btnKreiraj.Appearance.Options.UseTextOptions = True
            Me.btnKreiraj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.btnKreiraj.Location = New System.Drawing.Point(684, 453)
            Me.btnKreiraj.Name = "btnKreiraj"
            Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
            Me.btnKreiraj.TabIndex = 46
            Me.btnKreiraj.Text = "kreiraj"
            '
            'btnIzlaz
            '
            Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.btnIzlaz.Appearance.Options.UseTextOptions = True
            Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.btnIzlaz.Location = New System.Drawing.Point(12, 453)
            Me.btnIzlaz.Name = "btnIzlaz"
            Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
            Me.btnIzlaz.TabIndex = 45
            Me.btnIzlaz.Text = "iZlaz"
            '
            'GControl
            '
            Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
            Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
            Me.GControl.Location = New System.Drawing.Point(12, 12)
            Me.GControl.MainView = Me.GView
            Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
            Me.GControl.Name = "GControl"
            Me.GControl.Size = New System.Drawing.Size(768, 435)
            Me.GControl.TabIndex = 47
            Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
            '
            'GView
            '
            Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_NAZIV, Me.colP_OBRJED, Me.colTIP, Me.colSaldo, Me.colP_PLUKASE})
            Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
            Me.GView.GridControl = Me.GControl
            Me.GView.Name = "GView"
            Me.GView.OptionsBehavior.ReadOnly = True
            Me.GView.OptionsCustomization.AllowGroup = False
            Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
            Me.GView.OptionsFilter.AllowFilterEditor = False
            Me.GView.OptionsLayout.StoreAllOptions = True
            Me.GView.OptionsLayout.StoreAppearance = True
            Me.GView.OptionsNavigation.UseTabKey = False
            Me.GView.OptionsSelection.MultiSelect = True
            Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
            Me.GView.OptionsView.ShowAutoFilterRow = True
            Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            Me.GView.OptionsView.ShowFooter = True
            Me.GView.OptionsView.ShowGroupPanel = False
            Me.GView.OptionsView.ShowIndicator = False
            '
            'colP_SIFRA
            '
            Me.colP_SIFRA.Caption = "sifra"
            Me.colP_SIFRA.FieldName = "P_SIFRA"
            Me.colP_SIFRA.Name = "colP_SIFRA"
            Me.colP_SIFRA.OptionsColumn.AllowEdit = False
            Me.colP_SIFRA.OptionsColumn.AllowFocus = False
            Me.colP_SIFRA.OptionsColumn.FixedWidth = True
            Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
            Me.colP_SIFRA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_SIFRA", "{0}")})
            Me.colP_SIFRA.Visible = True
            Me.colP_SIFRA.VisibleIndex = 1
            Me.colP_SIFRA.Width = 114
            '
            'colP_NAZIV
            '
            Me.colP_NAZIV.Caption = "naziv"
            Me.colP_NAZIV.FieldName = "P_NAZIV"
            Me.colP_NAZIV.Name = "colP_NAZIV"
            Me.colP_NAZIV.OptionsColumn.AllowEdit = False
            Me.colP_NAZIV.OptionsColumn.AllowFocus = False
            Me.colP_NAZIV.OptionsColumn.FixedWidth = True
            Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            Me.colP_NAZIV.Visible = True
            Me.colP_NAZIV.VisibleIndex = 2
            Me.colP_NAZIV.Width = 330
            '
            'colP_OBRJED
            '
            Me.colP_OBRJED.Caption = "obrjed"
            Me.colP_OBRJED.FieldName = "P_OBRJED"
            Me.colP_OBRJED.Name = "colP_OBRJED"
            Me.colP_OBRJED.OptionsColumn.AllowEdit = False
            Me.colP_OBRJED.OptionsColumn.AllowFocus = False
            Me.colP_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            Me.colP_OBRJED.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
            Me.colP_OBRJED.Visible = True
            Me.colP_OBRJED.VisibleIndex = 3
            Me.colP_OBRJED.Width = 126
            '
            'colSaldo
            '
            Me.colSaldo.AppearanceCell.Options.UseTextOptions = True
            Me.colSaldo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.colSaldo.AppearanceHeader.Options.UseTextOptions = True
            Me.colSaldo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
            Me.colSaldo.Caption = "iznos"
            Me.colSaldo.DisplayFormat.FormatString = "n2"
            Me.colSaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.colSaldo.FieldName = "SALDO"
            Me.colSaldo.Name = "colSaldo"
            Me.colSaldo.OptionsColumn.AllowEdit = False
            Me.colSaldo.OptionsColumn.AllowFocus = False
            Me.colSaldo.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
            Me.colSaldo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "SALDO", "{0:n2}")})
            Me.colSaldo.Visible = True
            Me.colSaldo.VisibleIndex = 5
            Me.colSaldo.Width = 152
            '
            'colP_PLUKASE
            '
            Me.colP_PLUKASE.Caption = "P_PLUKASE"
            Me.colP_PLUKASE.FieldName = "P_PLUKASE"
            Me.colP_PLUKASE.Name = "colP_PLUKASE"
            Me.colP_PLUKASE.Width = 40
            '
            'PictureEdit1
            '
            Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
            Me.PictureEdit1.Location = New System.Drawing.Point(798, 12)
            Me.PictureEdit1.Name = "PictureEdit1"
            Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
            Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.PictureEdit1.Properties.ShowMenu = False
            Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
            Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
            Me.PictureEdit1.TabIndex = 48
            '
            'cboOpcije
            '
            Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cboOpcije.EnterMoveNextControl = True
            Me.cboOpcije.Location = New System.Drawing.Point(848, 82)
            Me.cboOpcije.Name = "cboOpcije"
            Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
            Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
            Me.cboOpcije.Properties.DropDownRows = 3
            Me.cboOpcije.Properties.NullText = ""
            Me.cboOpcije.Properties.ShowFooter = False
            Me.cboOpcije.Properties.ShowHeader = False
            Me.cboOpcije.Properties.ShowLines = False
            Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
            Me.cboOpcije.TabIndex = 49
            '
            'cbisFibula
            '
            Me.cbisFibula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cbisFibula.Location = New System.Drawing.Point(796, 127)
            Me.cbisFibula.Name = "cbisFibula"
            Me.cbisFibula.Properties.Caption = "Turistička"
            Me.cbisFibula.Size = New System.Drawing.Size(75, 19)
            Me.cbisFibula.TabIndex = 50
            '
            'deDatum
            '
            Me.deDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.deDatum.EditValue = Nothing
            Me.deDatum.EnterMoveNextControl = True
            Me.deDatum.Location = New System.Drawing.Point(791, 196)
            Me.deDatum.Name = "deDatum"
            Me.deDatum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.deDatum.Properties.Appearance.Options.UseFont = True
            Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
            Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
            Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
            Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
            Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
            Me.deDatum.Properties.Mask.EditMask = ""
            Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
            Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 2, 0)
            Me.deDatum.Size = New System.Drawing.Size(84, 20)
            Me.deDatum.TabIndex = 51
            '
            'lblDatum
            '
            Me.lblDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDatum.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Me.lblDatum.Appearance.Options.UseFont = True
            Me.lblDatum.Appearance.Options.UseTextOptions = True
            Me.lblDatum.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.lblDatum.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            Me.lblDatum.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
            Me.lblDatum.Location = New System.Drawing.Point(783, 170)
            Me.lblDatum.Name = "lblDatum"
            Me.lblDatum.Size = New System.Drawing.Size(99, 20)
            Me.lblDatum.TabIndex = 52
            Me.lblDatum.Text = "lblDatum"
            '
            'cmdDatum
            '
            Me.cmdDatum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.cmdDatum.Appearance.Options.UseTextOptions = True
            Me.cmdDatum.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Me.cmdDatum.Location = New System.Drawing.Point(791, 222)
            Me.cmdDatum.Name = "cmdDatum"
            Me.cmdDatum.Size = New System.Drawing.Size(84, 23)
            Me.cmdDatum.TabIndex = 53
            Me.cmdDatum.Text = "Osvježi"
            '
            'colTIP
            '
            Me.colTIP.Caption = "Tip"
            Me.colTIP.FieldName = "TIP"
            Me.colTIP.Name = "colTIP"
            Me.colTIP.OptionsColumn.AllowEdit = False
            Me.colTIP.OptionsColumn.AllowFocus = False
            Me.colTIP.Visible = True
            Me.colTIP.VisibleIndex = 4
            '
            'ALServisAvansneFakture
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.CancelButton = Me.btnIzlaz
            Me.ClientSize = New System.Drawing.Size(883, 497)
            Me.Controls.Add(Me.cmdDatum)
            Me.Controls.Add(Me.deDatum)
            Me.Controls.Add(Me.lblDatum)
            Me.Controls.Add(Me.cbisFibula)
            Me.Controls.Add(Me.cboOpcije)
            Me.Controls.Add(Me.PictureEdit1)
            Me.Controls.Add(Me.GControl)
            Me.Controls.Add(Me.btnKreiraj)
            Me.Controls.Add(Me.btnIzlaz)
            Me.IconOptions.Icon = CType(resources.GetObject("ALServisAvansneFakture.IconOptions.Icon"), System.Drawing.Icon)
            Me.IconOptions.ShowIcon = False
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "ALServisAvansneFakture"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "ALServisAvansneFakture"
            CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.cbisFibula.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
        Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
        Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents colP_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents colSaldo As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents colP_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
        Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
        Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
        Friend WithEvents cbisFibula As DevExpress.XtraEditors.CheckEdit
        Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
        Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
        Friend WithEvents cmdDatum As DevExpress.XtraEditors.SimpleButton
        Friend WithEvents colTIP As DevExpress.XtraGrid.Columns.GridColumn
    End Class
