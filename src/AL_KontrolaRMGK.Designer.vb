<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AL_KontrolaRMGK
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
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col2_GKM_VN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2_GKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2_GKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2_KONTO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2_GK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2_RM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2_RAZLIKA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton
        Me.cboUserGodine = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnDetalji = New DevExpress.XtraEditors.SimpleButton
        Me.cboMjesec = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl
        Me.btnNalozi = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUserGodine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl2.Location = New System.Drawing.Point(12, 50)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1160, 599)
        Me.GridControl2.TabIndex = 12
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col2_GKM_VN, Me.col2_GKM_NALOG, Me.col2_GKM_DATNALOG, Me.col2_KONTO, Me.col2_GK, Me.col2_RM, Me.col2_RAZLIKA, Me.col2_VRSTA})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsLayout.StoreAllOptions = True
        Me.GridView2.OptionsLayout.StoreAppearance = True
        Me.GridView2.OptionsNavigation.UseTabKey = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'col2_GKM_VN
        '
        Me.col2_GKM_VN.Caption = "VN"
        Me.col2_GKM_VN.FieldName = "VN"
        Me.col2_GKM_VN.Name = "col2_GKM_VN"
        Me.col2_GKM_VN.OptionsColumn.AllowEdit = False
        Me.col2_GKM_VN.OptionsColumn.AllowFocus = False
        Me.col2_GKM_VN.Visible = True
        Me.col2_GKM_VN.VisibleIndex = 0
        '
        'col2_GKM_NALOG
        '
        Me.col2_GKM_NALOG.Caption = "NALOG"
        Me.col2_GKM_NALOG.FieldName = "NALOG"
        Me.col2_GKM_NALOG.Name = "col2_GKM_NALOG"
        Me.col2_GKM_NALOG.OptionsColumn.AllowEdit = False
        Me.col2_GKM_NALOG.OptionsColumn.AllowFocus = False
        Me.col2_GKM_NALOG.Visible = True
        Me.col2_GKM_NALOG.VisibleIndex = 1
        '
        'col2_GKM_DATNALOG
        '
        Me.col2_GKM_DATNALOG.Caption = "DATUM NALOGA"
        Me.col2_GKM_DATNALOG.FieldName = "DATNALOG"
        Me.col2_GKM_DATNALOG.Name = "col2_GKM_DATNALOG"
        Me.col2_GKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.col2_GKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.col2_GKM_DATNALOG.Visible = True
        Me.col2_GKM_DATNALOG.VisibleIndex = 2
        '
        'col2_KONTO
        '
        Me.col2_KONTO.Caption = "KONTO"
        Me.col2_KONTO.FieldName = "KONTO"
        Me.col2_KONTO.Name = "col2_KONTO"
        Me.col2_KONTO.OptionsColumn.AllowEdit = False
        Me.col2_KONTO.OptionsColumn.AllowFocus = False
        Me.col2_KONTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col2_KONTO.Visible = True
        Me.col2_KONTO.VisibleIndex = 3
        '
        'col2_GK
        '
        Me.col2_GK.AppearanceCell.Options.UseTextOptions = True
        Me.col2_GK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2_GK.AppearanceHeader.Options.UseTextOptions = True
        Me.col2_GK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2_GK.Caption = "GK"
        Me.col2_GK.DisplayFormat.FormatString = "n2"
        Me.col2_GK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col2_GK.FieldName = "GK"
        Me.col2_GK.Name = "col2_GK"
        Me.col2_GK.OptionsColumn.AllowEdit = False
        Me.col2_GK.OptionsColumn.AllowFocus = False
        Me.col2_GK.Visible = True
        Me.col2_GK.VisibleIndex = 4
        '
        'col2_RM
        '
        Me.col2_RM.AppearanceCell.Options.UseTextOptions = True
        Me.col2_RM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2_RM.AppearanceHeader.Options.UseTextOptions = True
        Me.col2_RM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2_RM.Caption = "RM"
        Me.col2_RM.DisplayFormat.FormatString = "n2"
        Me.col2_RM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col2_RM.FieldName = "RM"
        Me.col2_RM.Name = "col2_RM"
        Me.col2_RM.OptionsColumn.AllowEdit = False
        Me.col2_RM.OptionsColumn.AllowFocus = False
        Me.col2_RM.Visible = True
        Me.col2_RM.VisibleIndex = 5
        '
        'col2_RAZLIKA
        '
        Me.col2_RAZLIKA.AppearanceCell.Options.UseTextOptions = True
        Me.col2_RAZLIKA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2_RAZLIKA.AppearanceHeader.Options.UseTextOptions = True
        Me.col2_RAZLIKA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col2_RAZLIKA.Caption = "RAZLIKA"
        Me.col2_RAZLIKA.DisplayFormat.FormatString = "n2"
        Me.col2_RAZLIKA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col2_RAZLIKA.FieldName = "RAZLIKA"
        Me.col2_RAZLIKA.Name = "col2_RAZLIKA"
        Me.col2_RAZLIKA.OptionsColumn.AllowEdit = False
        Me.col2_RAZLIKA.OptionsColumn.AllowFocus = False
        Me.col2_RAZLIKA.Visible = True
        Me.col2_RAZLIKA.VisibleIndex = 6
        '
        'col2_VRSTA
        '
        Me.col2_VRSTA.Caption = "VRSTA"
        Me.col2_VRSTA.FieldName = "VRSTA"
        Me.col2_VRSTA.Name = "col2_VRSTA"
        Me.col2_VRSTA.OptionsColumn.AllowEdit = False
        Me.col2_VRSTA.OptionsColumn.AllowFocus = False
        Me.col2_VRSTA.Visible = True
        Me.col2_VRSTA.VisibleIndex = 7
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(12, 17)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(43, 13)
        Me.lblGodina.TabIndex = 14
        Me.lblGodina.Text = "lblGodina"
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Location = New System.Drawing.Point(405, 13)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(96, 22)
        Me.btnPrikazi.TabIndex = 16
        Me.btnPrikazi.Text = "prikazi"
        '
        'cboUserGodine
        '
        Me.cboUserGodine.EnterMoveNextControl = True
        Me.cboUserGodine.Location = New System.Drawing.Point(99, 14)
        Me.cboUserGodine.Name = "cboUserGodine"
        Me.cboUserGodine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboUserGodine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboUserGodine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUserGodine.Size = New System.Drawing.Size(100, 20)
        Me.cboUserGodine.TabIndex = 17
        '
        'btnDetalji
        '
        Me.btnDetalji.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDetalji.Location = New System.Drawing.Point(1040, 17)
        Me.btnDetalji.Name = "btnDetalji"
        Me.btnDetalji.Size = New System.Drawing.Size(132, 22)
        Me.btnDetalji.TabIndex = 21
        Me.btnDetalji.Text = "Detalji Naloga >"
        '
        'cboMjesec
        '
        Me.cboMjesec.EnterMoveNextControl = True
        Me.cboMjesec.Location = New System.Drawing.Point(299, 14)
        Me.cboMjesec.Name = "cboMjesec"
        Me.cboMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMjesec.Size = New System.Drawing.Size(85, 20)
        Me.cboMjesec.TabIndex = 22
        '
        'lblMjesec
        '
        Me.lblMjesec.Location = New System.Drawing.Point(227, 17)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(43, 13)
        Me.lblMjesec.TabIndex = 23
        Me.lblMjesec.Text = "lblMjesec"
        '
        'btnNalozi
        '
        Me.btnNalozi.Location = New System.Drawing.Point(532, 13)
        Me.btnNalozi.Name = "btnNalozi"
        Me.btnNalozi.Size = New System.Drawing.Size(96, 22)
        Me.btnNalozi.TabIndex = 24
        Me.btnNalozi.Text = "Samo Nalozi"
        '
        'AL_KontrolaRMGK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.btnNalozi)
        Me.Controls.Add(Me.lblMjesec)
        Me.Controls.Add(Me.cboMjesec)
        Me.Controls.Add(Me.btnDetalji)
        Me.Controls.Add(Me.cboUserGodine)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.lblGodina)
        Me.Controls.Add(Me.GridControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "AL_KontrolaRMGK"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AL_KontrolaRMGK"
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUserGodine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboUserGodine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents col2_GKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2_GKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2_GKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2_KONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDetalji As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents col2_GK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2_RM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2_RAZLIKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2_VRSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboMjesec As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNalozi As DevExpress.XtraEditors.SimpleButton
End Class
