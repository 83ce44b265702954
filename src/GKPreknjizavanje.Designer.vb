<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKPreknjizavanje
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKPreknjizavanje))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.GCC = New DevExpress.XtraGrid.GridControl
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPRE_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRE_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRE_SAKONTA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRE_NAKONTO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnPreknjizi = New DevExpress.XtraEditors.SimpleButton
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton
        Me.xTC = New DevExpress.XtraTab.XtraTabControl
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage
        Me.lbnNaKonto = New DevExpress.XtraEditors.LabelControl
        Me.lbnSaKonta = New DevExpress.XtraEditors.LabelControl
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit
        Me.txtNaKonto = New DevExpress.XtraEditors.TextEdit
        Me.lblNaKonto = New DevExpress.XtraEditors.LabelControl
        Me.txtSaKonta = New DevExpress.XtraEditors.TextEdit
        Me.lblSaKonta = New DevExpress.XtraEditors.LabelControl
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaKonto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaKonta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(784, 80)
        Me.lblTIP.TabIndex = 1
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
            "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
            "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'GCC
        '
        Me.GCC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 86)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(650, 454)
        Me.GCC.TabIndex = 3
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPRE_AKTIVNO, Me.colPRE_ID, Me.colPRE_SAKONTA, Me.colPRE_NAKONTO})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPRE_ID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPRE_AKTIVNO
        '
        Me.colPRE_AKTIVNO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRE_AKTIVNO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRE_AKTIVNO.FieldName = "PRE_AKTIVNO"
        Me.colPRE_AKTIVNO.Name = "colPRE_AKTIVNO"
        Me.colPRE_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colPRE_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colPRE_AKTIVNO.OptionsColumn.FixedWidth = True
        Me.colPRE_AKTIVNO.Visible = True
        Me.colPRE_AKTIVNO.VisibleIndex = 0
        Me.colPRE_AKTIVNO.Width = 60
        '
        'colPRE_ID
        '
        Me.colPRE_ID.FieldName = "PRE_ID"
        Me.colPRE_ID.Name = "colPRE_ID"
        Me.colPRE_ID.OptionsColumn.AllowEdit = False
        Me.colPRE_ID.OptionsColumn.AllowFocus = False
        Me.colPRE_ID.OptionsColumn.FixedWidth = True
        Me.colPRE_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colPRE_ID.Width = 81
        '
        'colPRE_SAKONTA
        '
        Me.colPRE_SAKONTA.FieldName = "PRE_SAKONTA"
        Me.colPRE_SAKONTA.Name = "colPRE_SAKONTA"
        Me.colPRE_SAKONTA.OptionsColumn.AllowEdit = False
        Me.colPRE_SAKONTA.OptionsColumn.AllowFocus = False
        Me.colPRE_SAKONTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPRE_SAKONTA.Visible = True
        Me.colPRE_SAKONTA.VisibleIndex = 1
        Me.colPRE_SAKONTA.Width = 266
        '
        'colPRE_NAKONTO
        '
        Me.colPRE_NAKONTO.FieldName = "PRE_NAKONTO"
        Me.colPRE_NAKONTO.Name = "colPRE_NAKONTO"
        Me.colPRE_NAKONTO.OptionsColumn.AllowEdit = False
        Me.colPRE_NAKONTO.OptionsColumn.AllowFocus = False
        Me.colPRE_NAKONTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPRE_NAKONTO.Visible = True
        Me.colPRE_NAKONTO.VisibleIndex = 2
        Me.colPRE_NAKONTO.Width = 330
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 510)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPreknjizi
        '
        Me.btnPreknjizi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreknjizi.Location = New System.Drawing.Point(676, 470)
        Me.btnPreknjizi.Name = "btnPreknjizi"
        Me.btnPreknjizi.Size = New System.Drawing.Size(96, 32)
        Me.btnPreknjizi.TabIndex = 9
        Me.btnPreknjizi.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 432)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 394)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 356)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 6
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(708, 125)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 11
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lbnNaKonto)
        Me.xTP1.Controls.Add(Me.lbnSaKonta)
        Me.xTP1.Controls.Add(Me.ceAktivno)
        Me.xTP1.Controls.Add(Me.txtNaKonto)
        Me.xTP1.Controls.Add(Me.lblNaKonto)
        Me.xTP1.Controls.Add(Me.txtSaKonta)
        Me.xTP1.Controls.Add(Me.lblSaKonta)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(648, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lbnNaKonto
        '
        Me.lbnNaKonto.Location = New System.Drawing.Point(200, 208)
        Me.lbnNaKonto.Name = "lbnNaKonto"
        Me.lbnNaKonto.Size = New System.Drawing.Size(55, 13)
        Me.lbnNaKonto.TabIndex = 11
        Me.lbnNaKonto.Text = "lbnNaKonto"
        '
        'lbnSaKonta
        '
        Me.lbnSaKonta.Location = New System.Drawing.Point(200, 143)
        Me.lbnSaKonta.Name = "lbnSaKonta"
        Me.lbnSaKonta.Size = New System.Drawing.Size(54, 13)
        Me.lbnSaKonta.TabIndex = 10
        Me.lbnSaKonta.Text = "lbnSaKonta"
        '
        'ceAktivno
        '
        Me.ceAktivno.Location = New System.Drawing.Point(83, 316)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(355, 20)
        Me.ceAktivno.TabIndex = 9
        '
        'txtNaKonto
        '
        Me.txtNaKonto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaKonto.EditValue = ""
        Me.txtNaKonto.EnterMoveNextControl = True
        Me.txtNaKonto.Location = New System.Drawing.Point(85, 205)
        Me.txtNaKonto.Name = "txtNaKonto"
        Me.txtNaKonto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaKonto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaKonto.Properties.MaxLength = 100
        Me.txtNaKonto.Size = New System.Drawing.Size(109, 20)
        Me.txtNaKonto.TabIndex = 5
        '
        'lblNaKonto
        '
        Me.lblNaKonto.Location = New System.Drawing.Point(85, 186)
        Me.lblNaKonto.Name = "lblNaKonto"
        Me.lblNaKonto.Size = New System.Drawing.Size(51, 13)
        Me.lblNaKonto.TabIndex = 4
        Me.lblNaKonto.Text = "lblNaKonto"
        '
        'txtSaKonta
        '
        Me.txtSaKonta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSaKonta.EditValue = ""
        Me.txtSaKonta.EnterMoveNextControl = True
        Me.txtSaKonta.Location = New System.Drawing.Point(85, 140)
        Me.txtSaKonta.Name = "txtSaKonta"
        Me.txtSaKonta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSaKonta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSaKonta.Properties.MaxLength = 100
        Me.txtSaKonta.Size = New System.Drawing.Size(109, 20)
        Me.txtSaKonta.TabIndex = 3
        '
        'lblSaKonta
        '
        Me.lblSaKonta.Location = New System.Drawing.Point(85, 121)
        Me.lblSaKonta.Name = "lblSaKonta"
        Me.lblSaKonta.Size = New System.Drawing.Size(50, 13)
        Me.lblSaKonta.TabIndex = 2
        Me.lblSaKonta.Text = "lblSaKonta"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(749, 82)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cboOpcije.Properties.DropDownRows = 2
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 12
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(85, 121)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 2
        Me.lblNaziv.Text = "lblNaziv"
        '
        'GKPreknjizavanje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 554)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPreknjizi)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("GKPreknjizavanje.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKPreknjizavanje"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKPreknjizavanje"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaKonto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaKonta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPRE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRE_SAKONTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRE_NAKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRE_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPreknjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtNaKonto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSaKonta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSaKonta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnNaKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnSaKonta As DevExpress.XtraEditors.LabelControl
End Class
