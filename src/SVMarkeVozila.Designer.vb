<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SVMarkeVozila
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SVMarkeVozila))
        Me.GCMarke = New DevExpress.XtraGrid.GridControl()
        Me.GVMarke = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMV_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMV_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNoviMarka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniMarka = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeniTip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoviTip = New DevExpress.XtraEditors.SimpleButton()
        Me.GCTipovi = New DevExpress.XtraGrid.GridControl()
        Me.GVTipovi = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTV_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTV_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzmjeniModel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoviModel = New DevExpress.XtraEditors.SimpleButton()
        Me.GCModeli = New DevExpress.XtraGrid.GridControl()
        Me.GVModeli = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMO_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.PNL = New DevExpress.XtraEditors.PanelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCMarke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVMarke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCTipovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVTipovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCModeli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVModeli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL.SuspendLayout()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCMarke
        '
        Me.GCMarke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCMarke.Location = New System.Drawing.Point(12, 12)
        Me.GCMarke.MainView = Me.GVMarke
        Me.GCMarke.Name = "GCMarke"
        Me.GCMarke.Size = New System.Drawing.Size(760, 133)
        Me.GCMarke.TabIndex = 14
        Me.GCMarke.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMarke})
        '
        'GVMarke
        '
        Me.GVMarke.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMV_ID, Me.colMV_NAZIV})
        Me.GVMarke.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVMarke.GridControl = Me.GCMarke
        Me.GVMarke.Name = "GVMarke"
        Me.GVMarke.OptionsLayout.StoreAllOptions = True
        Me.GVMarke.OptionsLayout.StoreAppearance = True
        Me.GVMarke.OptionsNavigation.UseTabKey = False
        Me.GVMarke.OptionsView.ShowGroupPanel = False
        Me.GVMarke.OptionsView.ShowIndicator = False
        Me.GVMarke.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMV_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colMV_ID
        '
        Me.colMV_ID.Caption = "GridColumn1"
        Me.colMV_ID.FieldName = "MV_ID"
        Me.colMV_ID.Name = "colMV_ID"
        '
        'colMV_NAZIV
        '
        Me.colMV_NAZIV.Caption = "naziv"
        Me.colMV_NAZIV.FieldName = "MV_NAZIV"
        Me.colMV_NAZIV.Name = "colMV_NAZIV"
        Me.colMV_NAZIV.OptionsColumn.AllowEdit = False
        Me.colMV_NAZIV.OptionsColumn.AllowFocus = False
        Me.colMV_NAZIV.OptionsColumn.FixedWidth = True
        Me.colMV_NAZIV.Visible = True
        Me.colMV_NAZIV.VisibleIndex = 0
        Me.colMV_NAZIV.Width = 81
        '
        'btnNoviMarka
        '
        Me.btnNoviMarka.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoviMarka.Location = New System.Drawing.Point(606, 151)
        Me.btnNoviMarka.Name = "btnNoviMarka"
        Me.btnNoviMarka.Size = New System.Drawing.Size(80, 24)
        Me.btnNoviMarka.TabIndex = 15
        Me.btnNoviMarka.Text = "Novi"
        '
        'btnIzmjeniMarka
        '
        Me.btnIzmjeniMarka.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniMarka.Location = New System.Drawing.Point(692, 151)
        Me.btnIzmjeniMarka.Name = "btnIzmjeniMarka"
        Me.btnIzmjeniMarka.Size = New System.Drawing.Size(80, 24)
        Me.btnIzmjeniMarka.TabIndex = 16
        Me.btnIzmjeniMarka.Text = "izmjeni"
        '
        'btnIzmjeniTip
        '
        Me.btnIzmjeniTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniTip.Location = New System.Drawing.Point(692, 339)
        Me.btnIzmjeniTip.Name = "btnIzmjeniTip"
        Me.btnIzmjeniTip.Size = New System.Drawing.Size(80, 24)
        Me.btnIzmjeniTip.TabIndex = 19
        Me.btnIzmjeniTip.Text = "izmjeni"
        '
        'btnNoviTip
        '
        Me.btnNoviTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoviTip.Location = New System.Drawing.Point(606, 339)
        Me.btnNoviTip.Name = "btnNoviTip"
        Me.btnNoviTip.Size = New System.Drawing.Size(80, 24)
        Me.btnNoviTip.TabIndex = 18
        Me.btnNoviTip.Text = "Novi"
        '
        'GCTipovi
        '
        Me.GCTipovi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCTipovi.Location = New System.Drawing.Point(12, 186)
        Me.GCTipovi.MainView = Me.GVTipovi
        Me.GCTipovi.Name = "GCTipovi"
        Me.GCTipovi.Size = New System.Drawing.Size(760, 147)
        Me.GCTipovi.TabIndex = 17
        Me.GCTipovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVTipovi})
        '
        'GVTipovi
        '
        Me.GVTipovi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTV_ID, Me.colTV_NAZIV})
        Me.GVTipovi.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVTipovi.GridControl = Me.GCTipovi
        Me.GVTipovi.Name = "GVTipovi"
        Me.GVTipovi.OptionsLayout.StoreAllOptions = True
        Me.GVTipovi.OptionsLayout.StoreAppearance = True
        Me.GVTipovi.OptionsNavigation.UseTabKey = False
        Me.GVTipovi.OptionsView.ShowGroupPanel = False
        Me.GVTipovi.OptionsView.ShowIndicator = False
        Me.GVTipovi.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTV_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colTV_ID
        '
        Me.colTV_ID.Caption = "GridColumn1"
        Me.colTV_ID.FieldName = "TV_ID"
        Me.colTV_ID.Name = "colTV_ID"
        '
        'colTV_NAZIV
        '
        Me.colTV_NAZIV.Caption = "naziv"
        Me.colTV_NAZIV.FieldName = "TV_NAZIV"
        Me.colTV_NAZIV.Name = "colTV_NAZIV"
        Me.colTV_NAZIV.OptionsColumn.AllowEdit = False
        Me.colTV_NAZIV.OptionsColumn.AllowFocus = False
        Me.colTV_NAZIV.OptionsColumn.FixedWidth = True
        Me.colTV_NAZIV.Visible = True
        Me.colTV_NAZIV.VisibleIndex = 0
        Me.colTV_NAZIV.Width = 81
        '
        'btnIzmjeniModel
        '
        Me.btnIzmjeniModel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniModel.Location = New System.Drawing.Point(692, 531)
        Me.btnIzmjeniModel.Name = "btnIzmjeniModel"
        Me.btnIzmjeniModel.Size = New System.Drawing.Size(80, 24)
        Me.btnIzmjeniModel.TabIndex = 22
        Me.btnIzmjeniModel.Text = "izmjeni"
        '
        'btnNoviModel
        '
        Me.btnNoviModel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoviModel.Location = New System.Drawing.Point(606, 531)
        Me.btnNoviModel.Name = "btnNoviModel"
        Me.btnNoviModel.Size = New System.Drawing.Size(80, 24)
        Me.btnNoviModel.TabIndex = 21
        Me.btnNoviModel.Text = "Novi"
        '
        'GCModeli
        '
        Me.GCModeli.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCModeli.Location = New System.Drawing.Point(12, 378)
        Me.GCModeli.MainView = Me.GVModeli
        Me.GCModeli.Name = "GCModeli"
        Me.GCModeli.Size = New System.Drawing.Size(760, 147)
        Me.GCModeli.TabIndex = 20
        Me.GCModeli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVModeli})
        '
        'GVModeli
        '
        Me.GVModeli.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMO_ID, Me.colMO_NAZIV})
        Me.GVModeli.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVModeli.GridControl = Me.GCModeli
        Me.GVModeli.Name = "GVModeli"
        Me.GVModeli.OptionsLayout.StoreAllOptions = True
        Me.GVModeli.OptionsLayout.StoreAppearance = True
        Me.GVModeli.OptionsNavigation.UseTabKey = False
        Me.GVModeli.OptionsView.ShowGroupPanel = False
        Me.GVModeli.OptionsView.ShowIndicator = False
        Me.GVModeli.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMO_NAZIV, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colMO_ID
        '
        Me.colMO_ID.Caption = "GridColumn1"
        Me.colMO_ID.FieldName = "MO_ID"
        Me.colMO_ID.Name = "colMO_ID"
        '
        'colMO_NAZIV
        '
        Me.colMO_NAZIV.Caption = "naziv"
        Me.colMO_NAZIV.FieldName = "MO_NAZIV"
        Me.colMO_NAZIV.Name = "colMO_NAZIV"
        Me.colMO_NAZIV.OptionsColumn.AllowEdit = False
        Me.colMO_NAZIV.OptionsColumn.AllowFocus = False
        Me.colMO_NAZIV.OptionsColumn.FixedWidth = True
        Me.colMO_NAZIV.Visible = True
        Me.colMO_NAZIV.VisibleIndex = 0
        Me.colMO_NAZIV.Width = 81
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 531)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(80, 24)
        Me.btnIzlaz.TabIndex = 23
        Me.btnIzlaz.Text = "izlaz"
        '
        'PNL
        '
        Me.PNL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PNL.Controls.Add(Me.txtNaziv)
        Me.PNL.Controls.Add(Me.lblNaziv)
        Me.PNL.Location = New System.Drawing.Point(1000, 12)
        Me.PNL.Name = "PNL"
        Me.PNL.Size = New System.Drawing.Size(760, 513)
        Me.PNL.TabIndex = 24
        Me.PNL.Visible = False
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EditValue = ""
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(192, 219)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(384, 20)
        Me.txtNaziv.TabIndex = 5
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(192, 200)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 4
        Me.lblNaziv.Text = "lblNaziv"
        '
        'SVMarkeVozila
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.PNL)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnIzmjeniModel)
        Me.Controls.Add(Me.btnNoviModel)
        Me.Controls.Add(Me.GCModeli)
        Me.Controls.Add(Me.btnIzmjeniTip)
        Me.Controls.Add(Me.btnNoviTip)
        Me.Controls.Add(Me.GCTipovi)
        Me.Controls.Add(Me.btnIzmjeniMarka)
        Me.Controls.Add(Me.btnNoviMarka)
        Me.Controls.Add(Me.GCMarke)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "SVMarkeVozila"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SVMarkeVozila"
        CType(Me.GCMarke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVMarke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCTipovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVTipovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCModeli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVModeli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL.ResumeLayout(False)
        Me.PNL.PerformLayout()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GCMarke As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVMarke As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMV_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMV_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNoviMarka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniMarka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniTip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNoviTip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCTipovi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVTipovi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTV_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTV_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzmjeniModel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNoviModel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCModeli As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVModeli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMO_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
End Class
