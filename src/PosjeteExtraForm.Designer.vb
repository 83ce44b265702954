<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PosjeteExtraForm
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
        Me.col_POSE_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Include = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSE_ARTIKAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Grupa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSE_CIJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_Calc = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.col_POSE_POPUST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSE_CIJENAPOPUST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSE_FREQ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_Lookup_Freq = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.col_POSE_UCIJENI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSE_KOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_Spin_Kol = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.col_POSE_VAUCHER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_Calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_Lookup_Freq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_Spin_Kol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_Calc, Me.Rep_Spin_Kol, Me.Rep_Lookup_Freq})
        Me.GControl.Size = New System.Drawing.Size(768, 510)
        Me.GControl.TabIndex = 66
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_POSE_ID, Me.col_Include, Me.col_POSE_ARTIKAL, Me.col_Naziv, Me.col_Grupa, Me.col_POSE_CIJENA, Me.col_POSE_POPUST, Me.col_POSE_CIJENAPOPUST, Me.col_POSE_FREQ, Me.col_POSE_UCIJENI, Me.col_POSE_KOL, Me.col_POSE_VAUCHER})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_POSE_ID
        '
        Me.col_POSE_ID.Caption = "id"
        Me.col_POSE_ID.FieldName = "POSE_ID"
        Me.col_POSE_ID.Name = "col_POSE_ID"
        Me.col_POSE_ID.OptionsColumn.AllowEdit = False
        Me.col_POSE_ID.OptionsColumn.AllowFocus = False
        Me.col_POSE_ID.OptionsColumn.FixedWidth = True
        Me.col_POSE_ID.Width = 20
        '
        'col_Include
        '
        Me.col_Include.Caption = "include"
        Me.col_Include.FieldName = "Include"
        Me.col_Include.Name = "col_Include"
        Me.col_Include.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_Include.Visible = True
        Me.col_Include.VisibleIndex = 0
        '
        'col_POSE_ARTIKAL
        '
        Me.col_POSE_ARTIKAL.Caption = "artikal"
        Me.col_POSE_ARTIKAL.FieldName = "POSE_ARTIKAL"
        Me.col_POSE_ARTIKAL.Name = "col_POSE_ARTIKAL"
        Me.col_POSE_ARTIKAL.OptionsColumn.AllowEdit = False
        Me.col_POSE_ARTIKAL.OptionsColumn.AllowFocus = False
        Me.col_POSE_ARTIKAL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_ARTIKAL.Visible = True
        Me.col_POSE_ARTIKAL.VisibleIndex = 1
        Me.col_POSE_ARTIKAL.Width = 77
        '
        'col_Naziv
        '
        Me.col_Naziv.Caption = "naziv"
        Me.col_Naziv.FieldName = "Naziv"
        Me.col_Naziv.Name = "col_Naziv"
        Me.col_Naziv.OptionsColumn.AllowEdit = False
        Me.col_Naziv.OptionsColumn.AllowFocus = False
        Me.col_Naziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Naziv.Visible = True
        Me.col_Naziv.VisibleIndex = 2
        Me.col_Naziv.Width = 120
        '
        'col_Grupa
        '
        Me.col_Grupa.Caption = "grupa"
        Me.col_Grupa.FieldName = "Grupa"
        Me.col_Grupa.Name = "col_Grupa"
        Me.col_Grupa.OptionsColumn.AllowEdit = False
        Me.col_Grupa.OptionsColumn.AllowFocus = False
        Me.col_Grupa.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Grupa.Visible = True
        Me.col_Grupa.VisibleIndex = 3
        Me.col_Grupa.Width = 120
        '
        'col_POSE_CIJENA
        '
        Me.col_POSE_CIJENA.Caption = "cijena"
        Me.col_POSE_CIJENA.ColumnEdit = Me.Rep_Calc
        Me.col_POSE_CIJENA.FieldName = "POSE_CIJENA"
        Me.col_POSE_CIJENA.Name = "col_POSE_CIJENA"
        Me.col_POSE_CIJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_CIJENA.Visible = True
        Me.col_POSE_CIJENA.VisibleIndex = 4
        Me.col_POSE_CIJENA.Width = 78
        '
        'Rep_Calc
        '
        Me.Rep_Calc.AutoHeight = False
        Me.Rep_Calc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_Calc.Name = "Rep_Calc"
        '
        'col_POSE_POPUST
        '
        Me.col_POSE_POPUST.Caption = "popust"
        Me.col_POSE_POPUST.ColumnEdit = Me.Rep_Calc
        Me.col_POSE_POPUST.FieldName = "POSE_POPUST"
        Me.col_POSE_POPUST.Name = "col_POSE_POPUST"
        Me.col_POSE_POPUST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_POPUST.Visible = True
        Me.col_POSE_POPUST.VisibleIndex = 5
        '
        'col_POSE_CIJENAPOPUST
        '
        Me.col_POSE_CIJENAPOPUST.Caption = "cijena popust"
        Me.col_POSE_CIJENAPOPUST.ColumnEdit = Me.Rep_Calc
        Me.col_POSE_CIJENAPOPUST.FieldName = "POSE_CIJENAPOPUST"
        Me.col_POSE_CIJENAPOPUST.Name = "col_POSE_CIJENAPOPUST"
        Me.col_POSE_CIJENAPOPUST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_CIJENAPOPUST.Visible = True
        Me.col_POSE_CIJENAPOPUST.VisibleIndex = 6
        '
        'col_POSE_FREQ
        '
        Me.col_POSE_FREQ.Caption = "freq"
        Me.col_POSE_FREQ.ColumnEdit = Me.Rep_Lookup_Freq
        Me.col_POSE_FREQ.FieldName = "POSE_FREQ"
        Me.col_POSE_FREQ.Name = "col_POSE_FREQ"
        Me.col_POSE_FREQ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_FREQ.Visible = True
        Me.col_POSE_FREQ.VisibleIndex = 7
        Me.col_POSE_FREQ.Width = 77
        '
        'Rep_Lookup_Freq
        '
        Me.Rep_Lookup_Freq.AutoHeight = False
        Me.Rep_Lookup_Freq.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_Lookup_Freq.DropDownRows = 2
        Me.Rep_Lookup_Freq.Name = "Rep_Lookup_Freq"
        Me.Rep_Lookup_Freq.ShowFooter = False
        Me.Rep_Lookup_Freq.ShowHeader = False
        '
        'col_POSE_UCIJENI
        '
        Me.col_POSE_UCIJENI.Caption = "u cjeni"
        Me.col_POSE_UCIJENI.FieldName = "POSE_UCIJENI"
        Me.col_POSE_UCIJENI.Name = "col_POSE_UCIJENI"
        Me.col_POSE_UCIJENI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_UCIJENI.Visible = True
        Me.col_POSE_UCIJENI.VisibleIndex = 8
        Me.col_POSE_UCIJENI.Width = 99
        '
        'col_POSE_KOL
        '
        Me.col_POSE_KOL.Caption = "kol"
        Me.col_POSE_KOL.ColumnEdit = Me.Rep_Spin_Kol
        Me.col_POSE_KOL.FieldName = "POSE_KOL"
        Me.col_POSE_KOL.Name = "col_POSE_KOL"
        Me.col_POSE_KOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_KOL.Visible = True
        Me.col_POSE_KOL.VisibleIndex = 9
        Me.col_POSE_KOL.Width = 118
        '
        'Rep_Spin_Kol
        '
        Me.Rep_Spin_Kol.AutoHeight = False
        Me.Rep_Spin_Kol.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Rep_Spin_Kol.Name = "Rep_Spin_Kol"
        '
        'col_POSE_VAUCHER
        '
        Me.col_POSE_VAUCHER.Caption = "vaucher"
        Me.col_POSE_VAUCHER.FieldName = "POSE_VAUCHER"
        Me.col_POSE_VAUCHER.Name = "col_POSE_VAUCHER"
        Me.col_POSE_VAUCHER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSE_VAUCHER.Visible = True
        Me.col_POSE_VAUCHER.VisibleIndex = 10
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSave.Location = New System.Drawing.Point(684, 528)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 32)
        Me.btnSave.TabIndex = 68
        Me.btnSave.Text = "snimi"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 528)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 32)
        Me.btnCancel.TabIndex = 67
        Me.btnCancel.Text = "cancel"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(771, 9)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 4
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(20, 18)
        Me.cboOpcije.TabIndex = 69
        '
        'PosjeteExtraForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "PosjeteExtraForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PosjeteExtraForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_Calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_Lookup_Freq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_Spin_Kol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_POSE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_ARTIKAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Naziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_CIJENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_FREQ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents col_Include As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_UCIJENI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_KOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_Calc As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Rep_Spin_Kol As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents Rep_Lookup_Freq As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents col_Grupa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_VAUCHER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_POPUST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_CIJENAPOPUST As DevExpress.XtraGrid.Columns.GridColumn
End Class
