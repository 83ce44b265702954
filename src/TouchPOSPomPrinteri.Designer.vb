<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchPOSPomPrinteri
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TouchPOSPomPrinteri))
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKG_POS1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKG_KOPIJE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKG_POS2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKG_KOPIJE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKG_KUHINJSKINACIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPOS1 = New DevExpress.XtraEditors.TextEdit()
        Me.btnPOS1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKopije1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtKopije2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPOS2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPOS2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnKuhinjski = New DevExpress.XtraEditors.CheckButton()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnKopije2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKopije1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cePreuzmiSaGrida = New DevExpress.XtraEditors.CheckEdit()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimiTrenutni = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKopije1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKopije2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePreuzmiSaGrida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5)
        Me.GCC.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GCC.Location = New System.Drawing.Point(14, 14)
        Me.GCC.MainView = Me.gView
        Me.GCC.Margin = New System.Windows.Forms.Padding(5)
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(973, 377)
        Me.GCC.TabIndex = 8
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gView.Appearance.FocusedRow.Options.UseFont = True
        Me.gView.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gView.Appearance.HeaderPanel.Options.UseFont = True
        Me.gView.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gView.Appearance.Row.Options.UseFont = True
        Me.gView.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gView.Appearance.SelectedRow.Options.UseFont = True
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAGP_NAZIV, Me.colSKG_POS1, Me.colSKG_KOPIJE1, Me.colSKG_POS2, Me.colSKG_KOPIJE2, Me.colSKG_KUHINJSKINACIN, Me.colAGP_ID})
        Me.gView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gView.GridControl = Me.GCC
        Me.gView.Name = "gView"
        Me.gView.OptionsBehavior.AutoExpandAllGroups = True
        Me.gView.OptionsBehavior.FocusLeaveOnTab = True
        Me.gView.OptionsCustomization.AllowColumnMoving = False
        Me.gView.OptionsCustomization.AllowFilter = False
        Me.gView.OptionsNavigation.UseTabKey = False
        Me.gView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gView.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.gView.OptionsView.ShowGroupPanel = False
        Me.gView.OptionsView.ShowIndicator = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 0
        '
        'colSKG_POS1
        '
        Me.colSKG_POS1.FieldName = "POS1"
        Me.colSKG_POS1.Name = "colSKG_POS1"
        Me.colSKG_POS1.OptionsColumn.AllowEdit = False
        Me.colSKG_POS1.OptionsColumn.AllowFocus = False
        Me.colSKG_POS1.Visible = True
        Me.colSKG_POS1.VisibleIndex = 1
        '
        'colSKG_KOPIJE1
        '
        Me.colSKG_KOPIJE1.FieldName = "KOPIJE1"
        Me.colSKG_KOPIJE1.Name = "colSKG_KOPIJE1"
        Me.colSKG_KOPIJE1.OptionsColumn.AllowEdit = False
        Me.colSKG_KOPIJE1.OptionsColumn.AllowFocus = False
        Me.colSKG_KOPIJE1.Visible = True
        Me.colSKG_KOPIJE1.VisibleIndex = 2
        '
        'colSKG_POS2
        '
        Me.colSKG_POS2.FieldName = "POS2"
        Me.colSKG_POS2.Name = "colSKG_POS2"
        Me.colSKG_POS2.OptionsColumn.AllowEdit = False
        Me.colSKG_POS2.OptionsColumn.AllowFocus = False
        Me.colSKG_POS2.Visible = True
        Me.colSKG_POS2.VisibleIndex = 3
        '
        'colSKG_KOPIJE2
        '
        Me.colSKG_KOPIJE2.FieldName = "KOPIJE2"
        Me.colSKG_KOPIJE2.Name = "colSKG_KOPIJE2"
        Me.colSKG_KOPIJE2.OptionsColumn.AllowEdit = False
        Me.colSKG_KOPIJE2.OptionsColumn.AllowFocus = False
        Me.colSKG_KOPIJE2.Visible = True
        Me.colSKG_KOPIJE2.VisibleIndex = 4
        '
        'colSKG_KUHINJSKINACIN
        '
        Me.colSKG_KUHINJSKINACIN.FieldName = "KUHINJA"
        Me.colSKG_KUHINJSKINACIN.Name = "colSKG_KUHINJSKINACIN"
        Me.colSKG_KUHINJSKINACIN.OptionsColumn.AllowEdit = False
        Me.colSKG_KUHINJSKINACIN.OptionsColumn.AllowFocus = False
        Me.colSKG_KUHINJSKINACIN.Visible = True
        Me.colSKG_KUHINJSKINACIN.VisibleIndex = 5
        '
        'colAGP_ID
        '
        Me.colAGP_ID.FieldName = "AGP_ID"
        Me.colAGP_ID.Name = "colAGP_ID"
        Me.colAGP_ID.OptionsColumn.AllowEdit = False
        Me.colAGP_ID.OptionsColumn.AllowFocus = False
        Me.colAGP_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(14, 427)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 19)
        Me.LabelControl1.TabIndex = 9
        Me.LabelControl1.Text = "Pomoćni 1"
        '
        'txtPOS1
        '
        Me.txtPOS1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPOS1.Location = New System.Drawing.Point(100, 424)
        Me.txtPOS1.Name = "txtPOS1"
        Me.txtPOS1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPOS1.Properties.Appearance.Options.UseFont = True
        Me.txtPOS1.Properties.MaxLength = 50
        Me.txtPOS1.Size = New System.Drawing.Size(263, 26)
        Me.txtPOS1.TabIndex = 10
        '
        'btnPOS1
        '
        Me.btnPOS1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPOS1.Location = New System.Drawing.Point(372, 422)
        Me.btnPOS1.Name = "btnPOS1"
        Me.btnPOS1.Size = New System.Drawing.Size(40, 28)
        Me.btnPOS1.TabIndex = 11
        Me.btnPOS1.Text = "*"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(433, 426)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 19)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Broj kopija"
        '
        'txtKopije1
        '
        Me.txtKopije1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKopije1.EditValue = "0"
        Me.txtKopije1.Location = New System.Drawing.Point(525, 423)
        Me.txtKopije1.Name = "txtKopije1"
        Me.txtKopije1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKopije1.Properties.Appearance.Options.UseFont = True
        Me.txtKopije1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKopije1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtKopije1.Size = New System.Drawing.Size(57, 26)
        Me.txtKopije1.TabIndex = 13
        '
        'txtKopije2
        '
        Me.txtKopije2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKopije2.EditValue = "0"
        Me.txtKopije2.Location = New System.Drawing.Point(525, 469)
        Me.txtKopije2.Name = "txtKopije2"
        Me.txtKopije2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKopije2.Properties.Appearance.Options.UseFont = True
        Me.txtKopije2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtKopije2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtKopije2.Size = New System.Drawing.Size(57, 26)
        Me.txtKopije2.TabIndex = 18
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(433, 472)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 19)
        Me.LabelControl3.TabIndex = 17
        Me.LabelControl3.Text = "Broj kopija"
        '
        'btnPOS2
        '
        Me.btnPOS2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPOS2.Location = New System.Drawing.Point(372, 468)
        Me.btnPOS2.Name = "btnPOS2"
        Me.btnPOS2.Size = New System.Drawing.Size(40, 28)
        Me.btnPOS2.TabIndex = 16
        Me.btnPOS2.Text = "*"
        '
        'txtPOS2
        '
        Me.txtPOS2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPOS2.Location = New System.Drawing.Point(100, 470)
        Me.txtPOS2.Name = "txtPOS2"
        Me.txtPOS2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPOS2.Properties.Appearance.Options.UseFont = True
        Me.txtPOS2.Properties.MaxLength = 50
        Me.txtPOS2.Size = New System.Drawing.Size(263, 26)
        Me.txtPOS2.TabIndex = 15
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(14, 473)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(75, 19)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "Pomoćni 2"
        '
        'btnKuhinjski
        '
        Me.btnKuhinjski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKuhinjski.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKuhinjski.Appearance.Options.UseFont = True
        Me.btnKuhinjski.ImageIndex = 0
        Me.btnKuhinjski.ImageList = Me.ImageCollection1
        Me.btnKuhinjski.Location = New System.Drawing.Point(654, 456)
        Me.btnKuhinjski.Name = "btnKuhinjski"
        Me.btnKuhinjski.Size = New System.Drawing.Size(158, 40)
        Me.btnKuhinjski.TabIndex = 20
        Me.btnKuhinjski.Text = "Kuhinjski način"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "10.png")
        Me.ImageCollection1.Images.SetKeyName(1, "02.png")
        '
        'btnKopije2
        '
        Me.btnKopije2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKopije2.Location = New System.Drawing.Point(592, 468)
        Me.btnKopije2.Name = "btnKopije2"
        Me.btnKopije2.Size = New System.Drawing.Size(40, 28)
        Me.btnKopije2.TabIndex = 22
        Me.btnKopije2.Text = "*"
        '
        'btnKopije1
        '
        Me.btnKopije1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKopije1.Location = New System.Drawing.Point(592, 422)
        Me.btnKopije1.Name = "btnKopije1"
        Me.btnKopije1.Size = New System.Drawing.Size(40, 28)
        Me.btnKopije1.TabIndex = 21
        Me.btnKopije1.Text = "*"
        '
        'cePreuzmiSaGrida
        '
        Me.cePreuzmiSaGrida.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cePreuzmiSaGrida.EditValue = True
        Me.cePreuzmiSaGrida.Location = New System.Drawing.Point(12, 399)
        Me.cePreuzmiSaGrida.Name = "cePreuzmiSaGrida"
        Me.cePreuzmiSaGrida.Properties.Caption = "Preuzmi stanje sa liste"
        Me.cePreuzmiSaGrida.Size = New System.Drawing.Size(179, 19)
        Me.cePreuzmiSaGrida.TabIndex = 23
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOtkazi.Appearance.Options.UseFont = True
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 513)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(126, 41)
        Me.btnOtkazi.TabIndex = 24
        Me.btnOtkazi.Text = "otkazi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.Location = New System.Drawing.Point(863, 513)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(126, 41)
        Me.btnSnimi.TabIndex = 25
        Me.btnSnimi.Text = "snimi sve"
        '
        'btnSnimiTrenutni
        '
        Me.btnSnimiTrenutni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiTrenutni.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimiTrenutni.Appearance.Options.UseFont = True
        Me.btnSnimiTrenutni.Location = New System.Drawing.Point(863, 455)
        Me.btnSnimiTrenutni.Name = "btnSnimiTrenutni"
        Me.btnSnimiTrenutni.Size = New System.Drawing.Size(124, 41)
        Me.btnSnimiTrenutni.TabIndex = 26
        Me.btnSnimiTrenutni.Text = "prifaći"
        '
        'TouchPOSPomPrinteri
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 566)
        Me.Controls.Add(Me.btnSnimiTrenutni)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.cePreuzmiSaGrida)
        Me.Controls.Add(Me.btnKopije2)
        Me.Controls.Add(Me.btnKopije1)
        Me.Controls.Add(Me.btnKuhinjski)
        Me.Controls.Add(Me.txtKopije2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.btnPOS2)
        Me.Controls.Add(Me.txtPOS2)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtKopije1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnPOS1)
        Me.Controls.Add(Me.txtPOS1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GCC)
        Me.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LookAndFeel.SkinName = "Darkroom"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 530)
        Me.Name = "TouchPOSPomPrinteri"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TouchPOSPomPrinteri"
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKopije1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKopije2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePreuzmiSaGrida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKG_POS1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKG_KOPIJE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKG_POS2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKG_KOPIJE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKG_KUHINJSKINACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPOS1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPOS1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKopije1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKopije2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPOS2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPOS2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnKuhinjski As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents btnKopije2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKopije1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cePreuzmiSaGrida As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimiTrenutni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colAGP_ID As DevExpress.XtraGrid.Columns.GridColumn
End Class
