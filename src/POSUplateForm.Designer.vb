<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POSUplateForm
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
        Me.GC = New DevExpress.XtraEditors.GroupControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PRIMALACOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KONTOPAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISTI_PRIMALAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpVN = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.MruOpisKnjizenja = New DevExpress.XtraEditors.MRUEdit()
        Me.lblOpisKnjizenja = New DevExpress.XtraEditors.LabelControl()
        Me.ceDuguje = New DevExpress.XtraEditors.CalcEdit()
        Me.lblDuguje = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC.SuspendLayout()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MruOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GC
        '
        Me.GC.Controls.Add(Me.GControl)
        Me.GC.Controls.Add(Me.LookUpVN)
        Me.GC.Controls.Add(Me.lblVN)
        Me.GC.Controls.Add(Me.txtPartner)
        Me.GC.Controls.Add(Me.lbnPartner)
        Me.GC.Controls.Add(Me.lblPartner)
        Me.GC.Controls.Add(Me.MruOpisKnjizenja)
        Me.GC.Controls.Add(Me.lblOpisKnjizenja)
        Me.GC.Controls.Add(Me.ceDuguje)
        Me.GC.Controls.Add(Me.lblDuguje)
        Me.GC.Location = New System.Drawing.Point(12, 12)
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(504, 327)
        Me.GC.TabIndex = 0
        Me.GC.Text = "Uplata"
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Location = New System.Drawing.Point(9, 59)
        Me.GControl.MainView = Me.GView
        Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(477, 173)
        Me.GControl.TabIndex = 27
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PRIMALACOPIS, Me.colMPV, Me.colRMZ_KONTOPAR, Me.colISTI_PRIMALAC})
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
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "id"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.FixedWidth = True
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_ID.Width = 32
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
        Me.colRMZ_DOK.VisibleIndex = 0
        Me.colRMZ_DOK.Width = 62
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.Caption = "Dat Dok"
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 1
        Me.colRMZ_DATDOK.Width = 94
        '
        'colRMZ_PRIMALACOPIS
        '
        Me.colRMZ_PRIMALACOPIS.Caption = "primalac"
        Me.colRMZ_PRIMALACOPIS.FieldName = "RMZ_PRIMALACOPIS"
        Me.colRMZ_PRIMALACOPIS.Name = "colRMZ_PRIMALACOPIS"
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALACOPIS.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALACOPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PRIMALACOPIS.Visible = True
        Me.colRMZ_PRIMALACOPIS.VisibleIndex = 2
        Me.colRMZ_PRIMALACOPIS.Width = 217
        '
        'colMPV
        '
        Me.colMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPV.Caption = "mpv"
        Me.colMPV.DisplayFormat.FormatString = "n2"
        Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPV.FieldName = "MPV"
        Me.colMPV.Name = "colMPV"
        Me.colMPV.OptionsColumn.AllowEdit = False
        Me.colMPV.OptionsColumn.AllowFocus = False
        Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMPV.Visible = True
        Me.colMPV.VisibleIndex = 3
        Me.colMPV.Width = 100
        '
        'colRMZ_KONTOPAR
        '
        Me.colRMZ_KONTOPAR.Caption = "Konto"
        Me.colRMZ_KONTOPAR.FieldName = "RMZ_KONTOPAR"
        Me.colRMZ_KONTOPAR.Name = "colRMZ_KONTOPAR"
        Me.colRMZ_KONTOPAR.OptionsColumn.AllowEdit = False
        Me.colRMZ_KONTOPAR.OptionsColumn.AllowFocus = False
        Me.colRMZ_KONTOPAR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colISTI_PRIMALAC
        '
        Me.colISTI_PRIMALAC.Caption = "istiprimalac"
        Me.colISTI_PRIMALAC.FieldName = "ISTI_PRIMALAC"
        Me.colISTI_PRIMALAC.Name = "colISTI_PRIMALAC"
        Me.colISTI_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colISTI_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colISTI_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'LookUpVN
        '
        Me.LookUpVN.EnterMoveNextControl = True
        Me.LookUpVN.Location = New System.Drawing.Point(108, 238)
        Me.LookUpVN.Name = "LookUpVN"
        Me.LookUpVN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookUpVN.Properties.Appearance.Options.UseFont = True
        Me.LookUpVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVN.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVN.Properties.DropDownRows = 10
        Me.LookUpVN.Properties.ImmediatePopup = True
        Me.LookUpVN.Properties.NullText = ""
        Me.LookUpVN.Properties.ShowFooter = False
        Me.LookUpVN.Properties.ShowHeader = False
        Me.LookUpVN.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpVN.Size = New System.Drawing.Size(378, 20)
        Me.LookUpVN.TabIndex = 5
        '
        'lblVN
        '
        Me.lblVN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVN.Appearance.Options.UseFont = True
        Me.lblVN.Location = New System.Drawing.Point(9, 241)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(27, 14)
        Me.lblVN.TabIndex = 26
        Me.lblVN.Text = "lblVN"
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(108, 33)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPartner.Properties.Appearance.Options.UseFont = True
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(148, 20)
        Me.txtPartner.TabIndex = 1
        Me.txtPartner.Tag = "lblPartner"
        '
        'lbnPartner
        '
        Me.lbnPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPartner.Appearance.Options.UseFont = True
        Me.lbnPartner.Location = New System.Drawing.Point(262, 36)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(56, 14)
        Me.lbnPartner.TabIndex = 25
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPartner.Appearance.Options.UseFont = True
        Me.lblPartner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPartner.Location = New System.Drawing.Point(8, 36)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(51, 14)
        Me.lblPartner.TabIndex = 23
        Me.lblPartner.Text = "lblPartner"
        '
        'MruOpisKnjizenja
        '
        Me.MruOpisKnjizenja.EnterMoveNextControl = True
        Me.MruOpisKnjizenja.Location = New System.Drawing.Point(108, 290)
        Me.MruOpisKnjizenja.Name = "MruOpisKnjizenja"
        Me.MruOpisKnjizenja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MruOpisKnjizenja.Properties.Appearance.Options.UseFont = True
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.MruOpisKnjizenja.Properties.AppearanceFocused.Options.UseFont = True
        Me.MruOpisKnjizenja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MruOpisKnjizenja.Properties.MaxLength = 100
        Me.MruOpisKnjizenja.Size = New System.Drawing.Size(378, 20)
        Me.MruOpisKnjizenja.TabIndex = 7
        '
        'lblOpisKnjizenja
        '
        Me.lblOpisKnjizenja.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOpisKnjizenja.Appearance.Options.UseFont = True
        Me.lblOpisKnjizenja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOpisKnjizenja.Location = New System.Drawing.Point(9, 293)
        Me.lblOpisKnjizenja.Name = "lblOpisKnjizenja"
        Me.lblOpisKnjizenja.Size = New System.Drawing.Size(81, 14)
        Me.lblOpisKnjizenja.TabIndex = 21
        Me.lblOpisKnjizenja.Text = "lblOpisKnjizenja"
        '
        'ceDuguje
        '
        Me.ceDuguje.EnterMoveNextControl = True
        Me.ceDuguje.Location = New System.Drawing.Point(108, 264)
        Me.ceDuguje.Name = "ceDuguje"
        Me.ceDuguje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceDuguje.Properties.Appearance.Options.UseFont = True
        Me.ceDuguje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDuguje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDuguje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceDuguje.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDuguje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.EditFormat.FormatString = "n2"
        Me.ceDuguje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDuguje.Properties.Mask.EditMask = "n2"
        Me.ceDuguje.Size = New System.Drawing.Size(148, 20)
        Me.ceDuguje.TabIndex = 6
        '
        'lblDuguje
        '
        Me.lblDuguje.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDuguje.Appearance.Options.UseFont = True
        Me.lblDuguje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDuguje.Location = New System.Drawing.Point(9, 267)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Size = New System.Drawing.Size(50, 14)
        Me.lblDuguje.TabIndex = 19
        Me.lblDuguje.Text = "lblDuguje"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(420, 345)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 91
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 345)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 92
        Me.btnIzlaz.Text = "Izlaz"
        '
        'POSUplateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(528, 389)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "POSUplateForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS Uplate"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC.ResumeLayout(False)
        Me.GC.PerformLayout()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MruOpisKnjizenja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceDuguje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GC As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MruOpisKnjizenja As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents lblOpisKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceDuguje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblDuguje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PRIMALACOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KONTOPAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISTI_PRIMALAC As DevExpress.XtraGrid.Columns.GridColumn
End Class
