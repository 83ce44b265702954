<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKGodisnjiObrasciDefinicija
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKGodisnjiObrasciDefinicija))
        Me.GCCTree = New DevExpress.XtraGrid.GridControl()
        Me.GViewTree = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGRU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUnaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIZV_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZV_RBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZV_FOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Rep_ImageCombo = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFormula = New DevExpress.XtraEditors.TextEdit()
        Me.lblFormula = New DevExpress.XtraEditors.LabelControl()
        Me.txtRBR = New DevExpress.XtraEditors.TextEdit()
        Me.lblRBR = New DevExpress.XtraEditors.LabelControl()
        Me.txtIzvjestaj = New DevExpress.XtraEditors.TextEdit()
        Me.lblIzvjestaj = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtFormula.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRBR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIzvjestaj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCCTree
        '
        Me.GCCTree.Location = New System.Drawing.Point(8, 8)
        Me.GCCTree.MainView = Me.GViewTree
        Me.GCCTree.Name = "GCCTree"
        Me.GCCTree.Size = New System.Drawing.Size(200, 585)
        Me.GCCTree.TabIndex = 1
        Me.GCCTree.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewTree})
        '
        'GViewTree
        '
        Me.GViewTree.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGRU, Me.colGRUnaziv})
        Me.GViewTree.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GViewTree.GridControl = Me.GCCTree
        Me.GViewTree.Name = "GViewTree"
        Me.GViewTree.OptionsSelection.MultiSelect = True
        Me.GViewTree.OptionsView.ShowGroupPanel = False
        Me.GViewTree.OptionsView.ShowIndicator = False
        '
        'colGRU
        '
        Me.colGRU.Caption = "ID"
        Me.colGRU.FieldName = "ID"
        Me.colGRU.Name = "colGRU"
        Me.colGRU.OptionsColumn.AllowEdit = False
        Me.colGRU.OptionsColumn.AllowFocus = False
        Me.colGRU.OptionsColumn.FixedWidth = True
        Me.colGRU.Width = 20
        '
        'colGRUnaziv
        '
        Me.colGRUnaziv.Caption = "Izvještaj"
        Me.colGRUnaziv.FieldName = "Naziv"
        Me.colGRUnaziv.Name = "colGRUnaziv"
        Me.colGRUnaziv.OptionsColumn.AllowEdit = False
        Me.colGRUnaziv.OptionsColumn.AllowFocus = False
        Me.colGRUnaziv.OptionsColumn.FixedWidth = True
        Me.colGRUnaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGRUnaziv.Visible = True
        Me.colGRUnaziv.VisibleIndex = 0
        Me.colGRUnaziv.Width = 50
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(214, 8)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCC.Size = New System.Drawing.Size(573, 585)
        Me.GCC.TabIndex = 2
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView, Me.GridView2})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIZV_ID, Me.colIZV_RBR, Me.colIZV_FOR})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsMenu.EnableColumnMenu = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colIZV_ID
        '
        Me.colIZV_ID.Caption = "id"
        Me.colIZV_ID.FieldName = "IZV_ID"
        Me.colIZV_ID.Name = "colIZV_ID"
        Me.colIZV_ID.OptionsColumn.AllowEdit = False
        Me.colIZV_ID.OptionsColumn.AllowFocus = False
        Me.colIZV_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colIZV_ID.OptionsFilter.AllowFilter = False
        '
        'colIZV_RBR
        '
        Me.colIZV_RBR.Caption = "RBR"
        Me.colIZV_RBR.FieldName = "IZV_RBR"
        Me.colIZV_RBR.Name = "colIZV_RBR"
        Me.colIZV_RBR.OptionsColumn.AllowEdit = False
        Me.colIZV_RBR.OptionsColumn.AllowFocus = False
        Me.colIZV_RBR.OptionsColumn.FixedWidth = True
        Me.colIZV_RBR.OptionsFilter.AllowFilter = False
        Me.colIZV_RBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colIZV_RBR.Visible = True
        Me.colIZV_RBR.VisibleIndex = 0
        '
        'colIZV_FOR
        '
        Me.colIZV_FOR.Caption = "Formula"
        Me.colIZV_FOR.FieldName = "IZV_FOR"
        Me.colIZV_FOR.Name = "colIZV_FOR"
        Me.colIZV_FOR.OptionsColumn.AllowEdit = False
        Me.colIZV_FOR.OptionsColumn.AllowFocus = False
        Me.colIZV_FOR.OptionsFilter.AllowFilter = False
        Me.colIZV_FOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colIZV_FOR.Visible = True
        Me.colIZV_FOR.VisibleIndex = 1
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", CType(0, Object), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", CType(1, Object), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", CType(2, Object), 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", CType(3, Object), 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", CType(4, Object), 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("txt", CType(5, Object), 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", CType(6, Object), 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", CType(7, Object), 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GCC
        Me.GridView2.Name = "GridView2"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(804, 523)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(90, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.Enabled = False
        Me.btnBrisi.Location = New System.Drawing.Point(804, 447)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(90, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        Me.btnBrisi.Visible = False
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Enabled = False
        Me.btnNovi.Location = New System.Drawing.Point(804, 409)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(90, 32)
        Me.btnNovi.TabIndex = 9
        Me.btnNovi.Text = "Novi"
        Me.btnNovi.Visible = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(804, 561)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'xTC
        '
        Me.xTC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(28, 369)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(779, 585)
        Me.xTC.TabIndex = 11
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.LabelControl1)
        Me.xTP1.Controls.Add(Me.txtFormula)
        Me.xTP1.Controls.Add(Me.lblFormula)
        Me.xTP1.Controls.Add(Me.txtRBR)
        Me.xTP1.Controls.Add(Me.lblRBR)
        Me.xTP1.Controls.Add(Me.txtIzvjestaj)
        Me.xTP1.Controls.Add(Me.lblIzvjestaj)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(777, 560)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'LabelControl1
        '
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(49, 295)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(652, 206)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = resources.GetString("LabelControl1.Text")
        '
        'txtFormula
        '
        Me.txtFormula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFormula.EditValue = ""
        Me.txtFormula.EnterMoveNextControl = True
        Me.txtFormula.Location = New System.Drawing.Point(85, 205)
        Me.txtFormula.Name = "txtFormula"
        Me.txtFormula.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFormula.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFormula.Properties.MaxLength = 250
        Me.txtFormula.Size = New System.Drawing.Size(685, 20)
        Me.txtFormula.TabIndex = 5
        '
        'lblFormula
        '
        Me.lblFormula.Location = New System.Drawing.Point(85, 186)
        Me.lblFormula.Name = "lblFormula"
        Me.lblFormula.Size = New System.Drawing.Size(42, 13)
        Me.lblFormula.TabIndex = 4
        Me.lblFormula.Text = "Formula:"
        '
        'txtRBR
        '
        Me.txtRBR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRBR.EditValue = ""
        Me.txtRBR.Enabled = False
        Me.txtRBR.EnterMoveNextControl = True
        Me.txtRBR.Location = New System.Drawing.Point(85, 140)
        Me.txtRBR.Name = "txtRBR"
        Me.txtRBR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRBR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRBR.Properties.MaxLength = 100
        Me.txtRBR.Size = New System.Drawing.Size(383, 20)
        Me.txtRBR.TabIndex = 3
        '
        'lblRBR
        '
        Me.lblRBR.Location = New System.Drawing.Point(85, 121)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Size = New System.Drawing.Size(21, 13)
        Me.lblRBR.TabIndex = 2
        Me.lblRBR.Text = "RBr:"
        '
        'txtIzvjestaj
        '
        Me.txtIzvjestaj.EditValue = ""
        Me.txtIzvjestaj.Enabled = False
        Me.txtIzvjestaj.EnterMoveNextControl = True
        Me.txtIzvjestaj.Location = New System.Drawing.Point(85, 82)
        Me.txtIzvjestaj.Name = "txtIzvjestaj"
        Me.txtIzvjestaj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIzvjestaj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIzvjestaj.Properties.MaxLength = 10
        Me.txtIzvjestaj.Size = New System.Drawing.Size(383, 20)
        Me.txtIzvjestaj.TabIndex = 1
        '
        'lblIzvjestaj
        '
        Me.lblIzvjestaj.Location = New System.Drawing.Point(85, 63)
        Me.lblIzvjestaj.Name = "lblIzvjestaj"
        Me.lblIzvjestaj.Size = New System.Drawing.Size(46, 13)
        Me.lblIzvjestaj.TabIndex = 0
        Me.lblIzvjestaj.Text = "Izvještaj:"
        '
        'GKGodisnjiObrasciDefinicija
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(906, 605)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.GCCTree)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKGodisnjiObrasciDefinicija"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Godišnji Obrasci - Formule"
        CType(Me.GCCTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GViewTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rep_ImageCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtFormula.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRBR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIzvjestaj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCCTree As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewTree As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGRU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRUnaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIZV_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colIZV_RBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZV_FOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFormula As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFormula As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRBR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRBR As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIzvjestaj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIzvjestaj As DevExpress.XtraEditors.LabelControl
End Class
