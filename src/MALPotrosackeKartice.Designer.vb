<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MALPotrosackeKartice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MALPotrosackeKartice))
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojKartice = New DevExpress.XtraEditors.LabelControl()
        Me.btnOsvjezi = New System.Windows.Forms.Button()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMAL_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_RMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_KARTICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_POTROSACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_BROJBODOVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_PRODAVNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRODAVNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAL_VRSTATRANSAKCIJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUSERID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJUZER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenosBodova = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpisBodova = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblTip.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTip.Appearance.Options.UseBackColor = True
        Me.lblTip.Appearance.Options.UseFont = True
        Me.lblTip.Appearance.Options.UseForeColor = True
        Me.lblTip.Appearance.Options.UseTextOptions = True
        Me.lblTip.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTip.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTip.Location = New System.Drawing.Point(0, 0)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTip.Size = New System.Drawing.Size(1265, 76)
        Me.lblTip.TabIndex = 0
        Me.lblTip.Text = "jjjjjj"
        '
        'txtSifra
        '
        Me.txtSifra.EditValue = ""
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(12, 47)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 20
        Me.txtSifra.Size = New System.Drawing.Size(172, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblBrojKartice
        '
        Me.lblBrojKartice.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.lblBrojKartice.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblBrojKartice.Appearance.Options.UseBackColor = True
        Me.lblBrojKartice.Appearance.Options.UseForeColor = True
        Me.lblBrojKartice.Location = New System.Drawing.Point(12, 28)
        Me.lblBrojKartice.Name = "lblBrojKartice"
        Me.lblBrojKartice.Size = New System.Drawing.Size(62, 13)
        Me.lblBrojKartice.TabIndex = 0
        Me.lblBrojKartice.Text = "lblBrojKartice"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Image = CType(resources.GetObject("btnOsvjezi.Image"), System.Drawing.Image)
        Me.btnOsvjezi.Location = New System.Drawing.Point(1201, 19)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(48, 48)
        Me.btnOsvjezi.TabIndex = 2
        Me.btnOsvjezi.UseVisualStyleBackColor = True
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 82)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1237, 443)
        Me.GControl.TabIndex = 3
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMAL_ID, Me.colMAL_RMZ_ID, Me.colMAL_KARTICA, Me.colMAL_POTROSACID, Me.colMAL_DATUM_VRIJEME, Me.colMAL_BROJBODOVA, Me.colMAL_PRODAVNICA, Me.colPRODAVNICA, Me.colMAL_NAPOMENA, Me.colMAL_VRSTATRANSAKCIJE, Me.colUSERID, Me.colJUZER})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MAL_BROJBODOVA", Nothing, "Stanje={0:n2}", New Decimal(0))})
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colMAL_ID
        '
        Me.colMAL_ID.Caption = "ID"
        Me.colMAL_ID.FieldName = "MAL_ID"
        Me.colMAL_ID.Name = "colMAL_ID"
        Me.colMAL_ID.OptionsColumn.AllowEdit = False
        Me.colMAL_ID.OptionsColumn.AllowFocus = False
        '
        'colMAL_RMZ_ID
        '
        Me.colMAL_RMZ_ID.Caption = "RMZ_ID"
        Me.colMAL_RMZ_ID.FieldName = "MAL_RMZ_ID"
        Me.colMAL_RMZ_ID.Name = "colMAL_RMZ_ID"
        Me.colMAL_RMZ_ID.OptionsColumn.AllowEdit = False
        Me.colMAL_RMZ_ID.OptionsColumn.AllowFocus = False
        '
        'colMAL_KARTICA
        '
        Me.colMAL_KARTICA.FieldName = "MAL_KARTICA"
        Me.colMAL_KARTICA.Name = "colMAL_KARTICA"
        Me.colMAL_KARTICA.OptionsColumn.AllowEdit = False
        Me.colMAL_KARTICA.OptionsColumn.AllowFocus = False
        Me.colMAL_KARTICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMAL_KARTICA.Visible = True
        Me.colMAL_KARTICA.VisibleIndex = 0
        Me.colMAL_KARTICA.Width = 176
        '
        'colMAL_POTROSACID
        '
        Me.colMAL_POTROSACID.Caption = "PotrošačID"
        Me.colMAL_POTROSACID.FieldName = "MAL_POTROSACID"
        Me.colMAL_POTROSACID.Name = "colMAL_POTROSACID"
        Me.colMAL_POTROSACID.OptionsColumn.AllowEdit = False
        Me.colMAL_POTROSACID.OptionsColumn.AllowFocus = False
        '
        'colMAL_DATUM_VRIJEME
        '
        Me.colMAL_DATUM_VRIJEME.DisplayFormat.FormatString = "g"
        Me.colMAL_DATUM_VRIJEME.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colMAL_DATUM_VRIJEME.FieldName = "MAL_DATUM_VRIJEME"
        Me.colMAL_DATUM_VRIJEME.Name = "colMAL_DATUM_VRIJEME"
        Me.colMAL_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colMAL_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colMAL_DATUM_VRIJEME.Visible = True
        Me.colMAL_DATUM_VRIJEME.VisibleIndex = 1
        Me.colMAL_DATUM_VRIJEME.Width = 176
        '
        'colMAL_BROJBODOVA
        '
        Me.colMAL_BROJBODOVA.FieldName = "MAL_BROJBODOVA"
        Me.colMAL_BROJBODOVA.Name = "colMAL_BROJBODOVA"
        Me.colMAL_BROJBODOVA.OptionsColumn.AllowEdit = False
        Me.colMAL_BROJBODOVA.OptionsColumn.AllowFocus = False
        Me.colMAL_BROJBODOVA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMAL_BROJBODOVA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MAL_BROJBODOVA", "{0:0.##}", New Decimal(0))})
        Me.colMAL_BROJBODOVA.Visible = True
        Me.colMAL_BROJBODOVA.VisibleIndex = 2
        Me.colMAL_BROJBODOVA.Width = 176
        '
        'colMAL_PRODAVNICA
        '
        Me.colMAL_PRODAVNICA.FieldName = "MAL_PRODAVNICA"
        Me.colMAL_PRODAVNICA.Name = "colMAL_PRODAVNICA"
        Me.colMAL_PRODAVNICA.OptionsColumn.AllowEdit = False
        Me.colMAL_PRODAVNICA.OptionsColumn.AllowFocus = False
        Me.colMAL_PRODAVNICA.OptionsColumn.ShowInExpressionEditor = False
        '
        'colPRODAVNICA
        '
        Me.colPRODAVNICA.FieldName = "PRODAVNICA"
        Me.colPRODAVNICA.Name = "colPRODAVNICA"
        Me.colPRODAVNICA.OptionsColumn.AllowEdit = False
        Me.colPRODAVNICA.OptionsColumn.AllowFocus = False
        Me.colPRODAVNICA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPRODAVNICA.Visible = True
        Me.colPRODAVNICA.VisibleIndex = 3
        Me.colPRODAVNICA.Width = 176
        '
        'colMAL_NAPOMENA
        '
        Me.colMAL_NAPOMENA.FieldName = "MAL_NAPOMENA"
        Me.colMAL_NAPOMENA.Name = "colMAL_NAPOMENA"
        Me.colMAL_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colMAL_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colMAL_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMAL_NAPOMENA.Visible = True
        Me.colMAL_NAPOMENA.VisibleIndex = 4
        Me.colMAL_NAPOMENA.Width = 263
        '
        'colMAL_VRSTATRANSAKCIJE
        '
        Me.colMAL_VRSTATRANSAKCIJE.FieldName = "MAL_VRSTATRANSAKCIJE"
        Me.colMAL_VRSTATRANSAKCIJE.Name = "colMAL_VRSTATRANSAKCIJE"
        Me.colMAL_VRSTATRANSAKCIJE.OptionsColumn.AllowEdit = False
        Me.colMAL_VRSTATRANSAKCIJE.OptionsColumn.AllowFocus = False
        Me.colMAL_VRSTATRANSAKCIJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colMAL_VRSTATRANSAKCIJE.Visible = True
        Me.colMAL_VRSTATRANSAKCIJE.VisibleIndex = 5
        Me.colMAL_VRSTATRANSAKCIJE.Width = 87
        '
        'colUSERID
        '
        Me.colUSERID.FieldName = "USERID"
        Me.colUSERID.Name = "colUSERID"
        Me.colUSERID.OptionsColumn.AllowEdit = False
        Me.colUSERID.OptionsColumn.AllowFocus = False
        Me.colUSERID.OptionsColumn.ShowInExpressionEditor = False
        '
        'colJUZER
        '
        Me.colJUZER.FieldName = "JUZER"
        Me.colJUZER.Name = "colJUZER"
        Me.colJUZER.OptionsColumn.AllowEdit = False
        Me.colJUZER.OptionsColumn.AllowFocus = False
        Me.colJUZER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colJUZER.Visible = True
        Me.colJUZER.VisibleIndex = 6
        Me.colJUZER.Width = 181
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 531)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(115, 32)
        Me.btnIzlaz.TabIndex = 4
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrenosBodova
        '
        Me.btnPrenosBodova.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenosBodova.Appearance.Options.UseTextOptions = True
        Me.btnPrenosBodova.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrenosBodova.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrenosBodova.Location = New System.Drawing.Point(1013, 531)
        Me.btnPrenosBodova.Name = "btnPrenosBodova"
        Me.btnPrenosBodova.Size = New System.Drawing.Size(115, 32)
        Me.btnPrenosBodova.TabIndex = 5
        Me.btnPrenosBodova.Text = "prenos"
        '
        'btnUpisBodova
        '
        Me.btnUpisBodova.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpisBodova.Appearance.Options.UseTextOptions = True
        Me.btnUpisBodova.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnUpisBodova.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUpisBodova.Location = New System.Drawing.Point(1134, 531)
        Me.btnUpisBodova.Name = "btnUpisBodova"
        Me.btnUpisBodova.Size = New System.Drawing.Size(115, 32)
        Me.btnUpisBodova.TabIndex = 6
        Me.btnUpisBodova.Text = "btnUpisBodova"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1173, 49)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 8
        '
        'MALPotrosackeKartice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1261, 575)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnUpisBodova)
        Me.Controls.Add(Me.btnPrenosBodova)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lblBrojKartice)
        Me.Controls.Add(Me.lblTip)
        Me.IconOptions.Icon = CType(resources.GetObject("MALPotrosackeKartice.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 530)
        Me.Name = "MALPotrosackeKartice"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MALPotrosackeKartice"
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojKartice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOsvjezi As System.Windows.Forms.Button
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenosBodova As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpisBodova As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colMAL_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_RMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_KARTICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_POTROSACID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_BROJBODOVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_PRODAVNICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRODAVNICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAL_VRSTATRANSAKCIJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSERID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJUZER As DevExpress.XtraGrid.Columns.GridColumn
End Class
