<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProvjeraPomEvidencijeForm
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
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLOK_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLOK_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUCD_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUCD_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colROK_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colROK_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_OK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLOK_OK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUCD_OK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colROK_OK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 12)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(1032, 613)
        Me.GCC.TabIndex = 0
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_SIFRA, Me.colART_NAZIV, Me.colART_JM, Me.colRMS_ULAZ, Me.colRMS_IZLAZ, Me.colSB_ULAZ, Me.colSB_IZLAZ, Me.colLOK_ULAZ, Me.colLOK_IZLAZ, Me.colUCD_ULAZ, Me.colUCD_IZLAZ, Me.colROK_ULAZ, Me.colROK_IZLAZ, Me.colSB_OK, Me.colLOK_OK, Me.colUCD_OK, Me.colROK_OK})
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.OptionsView.ShowViewCaption = True
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        '
        'colART_JM
        '
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 4
        '
        'colSB_ULAZ
        '
        Me.colSB_ULAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colSB_ULAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSB_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colSB_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSB_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colSB_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSB_ULAZ.FieldName = "SB_ULAZ"
        Me.colSB_ULAZ.Name = "colSB_ULAZ"
        Me.colSB_ULAZ.OptionsColumn.AllowEdit = False
        Me.colSB_ULAZ.OptionsColumn.AllowFocus = False
        Me.colSB_ULAZ.Visible = True
        Me.colSB_ULAZ.VisibleIndex = 5
        '
        'colSB_IZLAZ
        '
        Me.colSB_IZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colSB_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSB_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colSB_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSB_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colSB_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSB_IZLAZ.FieldName = "SB_IZLAZ"
        Me.colSB_IZLAZ.Name = "colSB_IZLAZ"
        Me.colSB_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colSB_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colSB_IZLAZ.Visible = True
        Me.colSB_IZLAZ.VisibleIndex = 6
        '
        'colLOK_ULAZ
        '
        Me.colLOK_ULAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colLOK_ULAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colLOK_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colLOK_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colLOK_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colLOK_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLOK_ULAZ.FieldName = "LOK_ULAZ"
        Me.colLOK_ULAZ.Name = "colLOK_ULAZ"
        Me.colLOK_ULAZ.OptionsColumn.AllowEdit = False
        Me.colLOK_ULAZ.OptionsColumn.AllowFocus = False
        Me.colLOK_ULAZ.Visible = True
        Me.colLOK_ULAZ.VisibleIndex = 7
        '
        'colLOK_IZLAZ
        '
        Me.colLOK_IZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colLOK_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colLOK_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colLOK_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colLOK_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colLOK_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colLOK_IZLAZ.FieldName = "LOK_IZLAZ"
        Me.colLOK_IZLAZ.Name = "colLOK_IZLAZ"
        Me.colLOK_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colLOK_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colLOK_IZLAZ.Visible = True
        Me.colLOK_IZLAZ.VisibleIndex = 8
        '
        'colUCD_ULAZ
        '
        Me.colUCD_ULAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colUCD_ULAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUCD_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colUCD_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUCD_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colUCD_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUCD_ULAZ.FieldName = "UCD_ULAZ"
        Me.colUCD_ULAZ.Name = "colUCD_ULAZ"
        Me.colUCD_ULAZ.OptionsColumn.AllowEdit = False
        Me.colUCD_ULAZ.OptionsColumn.AllowFocus = False
        Me.colUCD_ULAZ.Visible = True
        Me.colUCD_ULAZ.VisibleIndex = 9
        '
        'colUCD_IZLAZ
        '
        Me.colUCD_IZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colUCD_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUCD_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colUCD_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUCD_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colUCD_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUCD_IZLAZ.FieldName = "UCD_IZLAZ"
        Me.colUCD_IZLAZ.Name = "colUCD_IZLAZ"
        Me.colUCD_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colUCD_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colUCD_IZLAZ.Visible = True
        Me.colUCD_IZLAZ.VisibleIndex = 10
        '
        'colROK_ULAZ
        '
        Me.colROK_ULAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colROK_ULAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colROK_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colROK_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colROK_ULAZ.Caption = "rokulaz"
        Me.colROK_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colROK_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colROK_ULAZ.FieldName = "ROK_ULAZ"
        Me.colROK_ULAZ.Name = "colROK_ULAZ"
        Me.colROK_ULAZ.OptionsColumn.AllowEdit = False
        Me.colROK_ULAZ.OptionsColumn.AllowFocus = False
        Me.colROK_ULAZ.Visible = True
        Me.colROK_ULAZ.VisibleIndex = 11
        '
        'colROK_IZLAZ
        '
        Me.colROK_IZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.colROK_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colROK_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colROK_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colROK_IZLAZ.Caption = "rok izlaz"
        Me.colROK_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colROK_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colROK_IZLAZ.FieldName = "ROK_IZLAZ"
        Me.colROK_IZLAZ.Name = "colROK_IZLAZ"
        Me.colROK_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colROK_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colROK_IZLAZ.Visible = True
        Me.colROK_IZLAZ.VisibleIndex = 12
        '
        'colSB_OK
        '
        Me.colSB_OK.AppearanceCell.Options.UseTextOptions = True
        Me.colSB_OK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSB_OK.AppearanceHeader.Options.UseTextOptions = True
        Me.colSB_OK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSB_OK.FieldName = "SB_OK"
        Me.colSB_OK.Name = "colSB_OK"
        Me.colSB_OK.OptionsColumn.AllowEdit = False
        Me.colSB_OK.OptionsColumn.AllowFocus = False
        Me.colSB_OK.Visible = True
        Me.colSB_OK.VisibleIndex = 13
        '
        'colLOK_OK
        '
        Me.colLOK_OK.AppearanceCell.Options.UseTextOptions = True
        Me.colLOK_OK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLOK_OK.AppearanceHeader.Options.UseTextOptions = True
        Me.colLOK_OK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLOK_OK.FieldName = "LOK_OK"
        Me.colLOK_OK.Name = "colLOK_OK"
        Me.colLOK_OK.OptionsColumn.AllowEdit = False
        Me.colLOK_OK.OptionsColumn.AllowFocus = False
        Me.colLOK_OK.Visible = True
        Me.colLOK_OK.VisibleIndex = 14
        '
        'colUCD_OK
        '
        Me.colUCD_OK.AppearanceCell.Options.UseTextOptions = True
        Me.colUCD_OK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUCD_OK.AppearanceHeader.Options.UseTextOptions = True
        Me.colUCD_OK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUCD_OK.FieldName = "UCD_OK"
        Me.colUCD_OK.Name = "colUCD_OK"
        Me.colUCD_OK.OptionsColumn.AllowEdit = False
        Me.colUCD_OK.OptionsColumn.AllowFocus = False
        Me.colUCD_OK.Visible = True
        Me.colUCD_OK.VisibleIndex = 15
        '
        'colROK_OK
        '
        Me.colROK_OK.AppearanceCell.Options.UseTextOptions = True
        Me.colROK_OK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colROK_OK.AppearanceHeader.Options.UseTextOptions = True
        Me.colROK_OK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colROK_OK.Caption = "ROK_OK"
        Me.colROK_OK.FieldName = "ROK_OK"
        Me.colROK_OK.Name = "colROK_OK"
        Me.colROK_OK.OptionsColumn.AllowEdit = False
        Me.colROK_OK.OptionsColumn.AllowFocus = False
        Me.colROK_OK.Visible = True
        Me.colROK_OK.VisibleIndex = 16
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1016, 16)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        Me.cboOpcije.TabIndex = 7
        '
        'ProvjeraPomEvidencijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1056, 637)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GCC)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProvjeraPomEvidencijeForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProvjeraPomEvidencijeForm"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOK_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOK_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUCD_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUCD_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_OK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOK_OK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUCD_OK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colROK_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colROK_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colROK_OK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
End Class
