<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMNarDobDoMaxUpitna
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.rgGrupaProizv = New DevExpress.XtraEditors.RadioGroup()
        Me.GCGrupeProizvodjaci = New DevExpress.XtraGrid.GridControl()
        Me.gViewGrupe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_KATEGORIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ceBezObziraNaDobavljaca = New DevExpress.XtraEditors.CheckEdit()
        Me.ceSamoIspodMin = New DevExpress.XtraEditors.CheckEdit()
        Me.ceStanjeSvihSkladista = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.rgGrupaProizv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupeProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBezObziraNaDobavljaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoIspodMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStanjeSvihSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 403)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(490, 403)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 7
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'rgGrupaProizv
        '
        Me.rgGrupaProizv.EditValue = CType(0, Byte)
        Me.rgGrupaProizv.EnterMoveNextControl = True
        Me.rgGrupaProizv.Location = New System.Drawing.Point(12, 12)
        Me.rgGrupaProizv.Name = "rgGrupaProizv"
        Me.rgGrupaProizv.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgGrupaProizv.Properties.Appearance.Options.UseBackColor = True
        Me.rgGrupaProizv.Properties.Columns = 3
        Me.rgGrupaProizv.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "grupa"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "proizv"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "uvoznik")})
        Me.rgGrupaProizv.Size = New System.Drawing.Size(574, 33)
        Me.rgGrupaProizv.TabIndex = 9
        '
        'GCGrupeProizvodjaci
        '
        Me.GCGrupeProizvodjaci.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGrupeProizvodjaci.Location = New System.Drawing.Point(12, 51)
        Me.GCGrupeProizvodjaci.MainView = Me.gViewGrupe
        Me.GCGrupeProizvodjaci.Name = "GCGrupeProizvodjaci"
        Me.GCGrupeProizvodjaci.Size = New System.Drawing.Size(574, 321)
        Me.GCGrupeProizvodjaci.TabIndex = 10
        Me.GCGrupeProizvodjaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewGrupe})
        '
        'gViewGrupe
        '
        Me.gViewGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colNAZIV, Me.colPLU, Me.colAGP_KATEGORIJA})
        Me.gViewGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gViewGrupe.GridControl = Me.GCGrupeProizvodjaci
        Me.gViewGrupe.Name = "gViewGrupe"
        Me.gViewGrupe.OptionsBehavior.FocusLeaveOnTab = True
        Me.gViewGrupe.OptionsCustomization.AllowGroup = False
        Me.gViewGrupe.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gViewGrupe.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewGrupe.OptionsNavigation.UseTabKey = False
        Me.gViewGrupe.OptionsView.ShowAutoFilterRow = True
        Me.gViewGrupe.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewGrupe.OptionsView.ShowGroupPanel = False
        Me.gViewGrupe.OptionsView.ShowIndicator = False
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colID.OptionsColumn.FixedWidth = True
        Me.colID.OptionsColumn.ShowInCustomizationForm = False
        Me.colID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colNAZIV
        '
        Me.colNAZIV.FieldName = "NAZIV"
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 0
        Me.colNAZIV.Width = 298
        '
        'colPLU
        '
        Me.colPLU.FieldName = "PLU"
        Me.colPLU.Name = "colPLU"
        Me.colPLU.OptionsColumn.AllowEdit = False
        Me.colPLU.OptionsColumn.AllowFocus = False
        Me.colPLU.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_KATEGORIJA
        '
        Me.colAGP_KATEGORIJA.FieldName = "AGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.Name = "colAGP_KATEGORIJA"
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowEdit = False
        Me.colAGP_KATEGORIJA.OptionsColumn.AllowFocus = False
        Me.colAGP_KATEGORIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAGP_KATEGORIJA.Visible = True
        Me.colAGP_KATEGORIJA.VisibleIndex = 1
        Me.colAGP_KATEGORIJA.Width = 157
        '
        'ceBezObziraNaDobavljaca
        '
        Me.ceBezObziraNaDobavljaca.EnterMoveNextControl = True
        Me.ceBezObziraNaDobavljaca.Location = New System.Drawing.Point(10, 378)
        Me.ceBezObziraNaDobavljaca.Name = "ceBezObziraNaDobavljaca"
        Me.ceBezObziraNaDobavljaca.Properties.Caption = "ceBezObziraNaDobavljaca"
        Me.ceBezObziraNaDobavljaca.Size = New System.Drawing.Size(194, 20)
        Me.ceBezObziraNaDobavljaca.TabIndex = 11
        '
        'ceSamoIspodMin
        '
        Me.ceSamoIspodMin.EnterMoveNextControl = True
        Me.ceSamoIspodMin.Location = New System.Drawing.Point(210, 378)
        Me.ceSamoIspodMin.Name = "ceSamoIspodMin"
        Me.ceSamoIspodMin.Properties.Caption = "ceSamoIspodMin"
        Me.ceSamoIspodMin.Size = New System.Drawing.Size(155, 20)
        Me.ceSamoIspodMin.TabIndex = 12
        '
        'ceStanjeSvihSkladista
        '
        Me.ceStanjeSvihSkladista.EnterMoveNextControl = True
        Me.ceStanjeSvihSkladista.Location = New System.Drawing.Point(371, 378)
        Me.ceStanjeSvihSkladista.Name = "ceStanjeSvihSkladista"
        Me.ceStanjeSvihSkladista.Properties.Caption = "ceStanjeSvihSkladista"
        Me.ceStanjeSvihSkladista.Size = New System.Drawing.Size(215, 20)
        Me.ceStanjeSvihSkladista.TabIndex = 13
        '
        'RMNarDobDoMaxUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(598, 447)
        Me.Controls.Add(Me.ceStanjeSvihSkladista)
        Me.Controls.Add(Me.ceSamoIspodMin)
        Me.Controls.Add(Me.ceBezObziraNaDobavljaca)
        Me.Controls.Add(Me.GCGrupeProizvodjaci)
        Me.Controls.Add(Me.rgGrupaProizv)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMNarDobDoMaxUpitna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMNarDobDoMaxUpitna"
        CType(Me.rgGrupaProizv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupeProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBezObziraNaDobavljaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoIspodMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStanjeSvihSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rgGrupaProizv As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCGrupeProizvodjaci As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_KATEGORIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceBezObziraNaDobavljaca As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSamoIspodMin As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceStanjeSvihSkladista As DevExpress.XtraEditors.CheckEdit
End Class
