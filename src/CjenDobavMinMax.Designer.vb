<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CjenDobavMinMax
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavMinMax))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKLADISTENAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMINIMUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAXIMUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.ceMinimum = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMaximum = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMinimum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMaximum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 93)
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(560, 445)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colSKLADISTENAZIV, Me.colMINIMUM, Me.colMAXIMUM, Me.colSIFRA})
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.FieldName = "SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.ShowInCustomizationForm = False
        '
        'colSKLADISTENAZIV
        '
        Me.colSKLADISTENAZIV.FieldName = "SKLADISTENAZIV"
        Me.colSKLADISTENAZIV.Name = "colSKLADISTENAZIV"
        Me.colSKLADISTENAZIV.OptionsColumn.AllowEdit = False
        Me.colSKLADISTENAZIV.OptionsColumn.AllowFocus = False
        Me.colSKLADISTENAZIV.Visible = True
        Me.colSKLADISTENAZIV.VisibleIndex = 0
        Me.colSKLADISTENAZIV.Width = 196
        '
        'colMINIMUM
        '
        Me.colMINIMUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colMINIMUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMINIMUM.DisplayFormat.FormatString = "n2"
        Me.colMINIMUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMINIMUM.FieldName = "MINIMUM"
        Me.colMINIMUM.Name = "colMINIMUM"
        Me.colMINIMUM.Visible = True
        Me.colMINIMUM.VisibleIndex = 1
        Me.colMINIMUM.Width = 169
        '
        'colMAXIMUM
        '
        Me.colMAXIMUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAXIMUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMAXIMUM.DisplayFormat.FormatString = "n2"
        Me.colMAXIMUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMAXIMUM.FieldName = "MAXIMUM"
        Me.colMAXIMUM.Name = "colMAXIMUM"
        Me.colMAXIMUM.Visible = True
        Me.colMAXIMUM.VisibleIndex = 2
        Me.colMAXIMUM.Width = 169
        '
        'colSIFRA
        '
        Me.colSIFRA.FieldName = "SIFRA"
        Me.colSIFRA.Name = "colSIFRA"
        Me.colSIFRA.OptionsColumn.AllowEdit = False
        Me.colSIFRA.OptionsColumn.AllowFocus = False
        Me.colSIFRA.OptionsColumn.ShowInCustomizationForm = False
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSnimi.Location = New System.Drawing.Point(469, 544)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimi.TabIndex = 3
        Me.btnSnimi.Text = "snajmi"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 544)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkazi.TabIndex = 4
        Me.btnOtkazi.Text = "otkaZI"
        '
        'lblNaziv
        '
        Me.lblNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lblNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNaziv.Location = New System.Drawing.Point(12, 12)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.lblNaziv.Size = New System.Drawing.Size(560, 27)
        Me.lblNaziv.TabIndex = 0
        Me.lblNaziv.Text = "lblNaziv"
        '
        'ceMinimum
        '
        Me.ceMinimum.EnterMoveNextControl = True
        Me.ceMinimum.Location = New System.Drawing.Point(230, 67)
        Me.ceMinimum.Name = "ceMinimum"
        Me.ceMinimum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMinimum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMinimum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMinimum.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMinimum.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinimum.Properties.EditFormat.FormatString = "n2"
        Me.ceMinimum.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinimum.Properties.Mask.EditMask = "n2"
        Me.ceMinimum.Properties.Precision = 2
        Me.ceMinimum.Size = New System.Drawing.Size(166, 20)
        Me.ceMinimum.TabIndex = 1
        '
        'ceMaximum
        '
        Me.ceMaximum.EnterMoveNextControl = True
        Me.ceMaximum.Location = New System.Drawing.Point(402, 67)
        Me.ceMaximum.Name = "ceMaximum"
        Me.ceMaximum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMaximum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMaximum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMaximum.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMaximum.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMaximum.Properties.EditFormat.FormatString = "n2"
        Me.ceMaximum.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMaximum.Properties.Mask.EditMask = "n2"
        Me.ceMaximum.Properties.Precision = 2
        Me.ceMaximum.Size = New System.Drawing.Size(166, 20)
        Me.ceMaximum.TabIndex = 2
        '
        'CjenDobavMinMax
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 588)
        Me.Controls.Add(Me.ceMaximum)
        Me.Controls.Add(Me.ceMinimum)
        Me.Controls.Add(Me.lblNaziv)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCC)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(570, 450)
        Me.Name = "CjenDobavMinMax"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenDobavMinMax"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMinimum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMaximum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKLADISTENAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMINIMUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAXIMUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceMinimum As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMaximum As DevExpress.XtraEditors.CalcEdit
End Class
