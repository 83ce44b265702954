<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SVNormativiForm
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
    Me.components = New System.ComponentModel.Container
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SVNormativiForm))
    Me.lblTIP = New DevExpress.XtraEditors.LabelControl
    Me.GControl = New DevExpress.XtraGrid.GridControl
    Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView
    Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn
    Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
    Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton
    Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton
    Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton
    Me.btnNovi = New DevExpress.XtraEditors.SimpleButton
    Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
    Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit
    Me.PNL = New DevExpress.XtraEditors.GroupControl
    Me.btnNovaSta = New DevExpress.XtraEditors.SimpleButton
    Me.GCSta = New DevExpress.XtraGrid.GridControl
    Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView
    Me.colSta_Sifra = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colSta_Naziv = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colSta_Kol = New DevExpress.XtraGrid.Columns.GridColumn
    Me.txtNaziv = New DevExpress.XtraEditors.TextEdit
    Me.lblNaziv = New DevExpress.XtraEditors.LabelControl
    Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
    Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
    CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PNL, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PNL.SuspendLayout()
    CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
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
    Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblTIP.Location = New System.Drawing.Point(-2, -2)
    Me.lblTIP.Name = "lblTIP"
    Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
    Me.lblTIP.Size = New System.Drawing.Size(794, 80)
    Me.lblTIP.TabIndex = 1
    Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
        "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
        "ni plan kliknite na Print."
    '
    'GControl
    '
    Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GControl.Location = New System.Drawing.Point(12, 78)
    Me.GControl.MainView = Me.GView
    Me.GControl.Name = "GControl"
    Me.GControl.Size = New System.Drawing.Size(660, 472)
    Me.GControl.TabIndex = 2
    Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
    '
    'GView
    '
    Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNaziv})
    Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GView.GridControl = Me.GControl
    Me.GView.Name = "GView"
    Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
    Me.GView.OptionsLayout.StoreAllOptions = True
    Me.GView.OptionsLayout.StoreAppearance = True
    Me.GView.OptionsNavigation.UseTabKey = False
    Me.GView.OptionsView.ShowAutoFilterRow = True
    Me.GView.OptionsView.ShowGroupPanel = False
    Me.GView.OptionsView.ShowIndicator = False
    Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNaziv, DevExpress.Data.ColumnSortOrder.Ascending)})
    '
    'colNaziv
    '
    Me.colNaziv.Caption = "naziv"
    Me.colNaziv.FieldName = "TEM_NAZIV"
    Me.colNaziv.Name = "colNaziv"
    Me.colNaziv.OptionsColumn.AllowEdit = False
    Me.colNaziv.OptionsColumn.AllowFocus = False
    Me.colNaziv.OptionsColumn.FixedWidth = True
    Me.colNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colNaziv.Visible = True
    Me.colNaziv.VisibleIndex = 0
    Me.colNaziv.Width = 81
    '
    'btnIzlaz
    '
    Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnIzlaz.Appearance.Options.UseTextOptions = True
    Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnIzlaz.Location = New System.Drawing.Point(678, 518)
    Me.btnIzlaz.Name = "btnIzlaz"
    Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
    Me.btnIzlaz.TabIndex = 10
    Me.btnIzlaz.Text = "Izlaz"
    '
    'btnPrintaj
    '
    Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnPrintaj.Location = New System.Drawing.Point(678, 478)
    Me.btnPrintaj.Name = "btnPrintaj"
    Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
    Me.btnPrintaj.TabIndex = 9
    Me.btnPrintaj.Text = "Printaj"
    '
    'btnBrisi
    '
    Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
    Me.btnBrisi.Location = New System.Drawing.Point(678, 440)
    Me.btnBrisi.Name = "btnBrisi"
    Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
    Me.btnBrisi.TabIndex = 8
    Me.btnBrisi.Text = "Briši"
    '
    'btnIzmjeni
    '
    Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnIzmjeni.Location = New System.Drawing.Point(678, 402)
    Me.btnIzmjeni.Name = "btnIzmjeni"
    Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
    Me.btnIzmjeni.TabIndex = 7
    Me.btnIzmjeni.Text = "Izmjeni"
    '
    'btnNovi
    '
    Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnNovi.Location = New System.Drawing.Point(678, 364)
    Me.btnNovi.Name = "btnNovi"
    Me.btnNovi.Size = New System.Drawing.Size(96, 32)
    Me.btnNovi.TabIndex = 6
    Me.btnNovi.Text = "Novi"
    '
    'PictureEdit1
    '
    Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
    Me.PictureEdit1.Location = New System.Drawing.Point(712, 8)
    Me.PictureEdit1.Name = "PictureEdit1"
    Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
    Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.PictureEdit1.Properties.ReadOnly = True
    Me.PictureEdit1.Properties.ShowMenu = False
    Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
    Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
    Me.PictureEdit1.TabIndex = 11
    '
    'cboOpcije
    '
    Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboOpcije.EnterMoveNextControl = True
    Me.cboOpcije.Location = New System.Drawing.Point(749, 76)
    Me.cboOpcije.Name = "cboOpcije"
    Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
    Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
    Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboOpcije.Properties.DropDownRows = 8
    Me.cboOpcije.Properties.NullText = ""
    Me.cboOpcije.Properties.ShowFooter = False
    Me.cboOpcije.Properties.ShowHeader = False
    Me.cboOpcije.Properties.ShowLines = False
    Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
    Me.cboOpcije.TabIndex = 12
    '
    'PNL
    '
    Me.PNL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PNL.Controls.Add(Me.btnNovaSta)
    Me.PNL.Controls.Add(Me.GCSta)
    Me.PNL.Controls.Add(Me.txtNaziv)
    Me.PNL.Controls.Add(Me.lblNaziv)
    Me.PNL.Location = New System.Drawing.Point(1000, 12)
    Me.PNL.Name = "PNL"
    Me.PNL.Size = New System.Drawing.Size(660, 472)
    Me.PNL.TabIndex = 13
    Me.PNL.Text = "GroupControl1"
    Me.PNL.Visible = False
    '
    'btnNovaSta
    '
    Me.btnNovaSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnNovaSta.Location = New System.Drawing.Point(22, 439)
    Me.btnNovaSta.Name = "btnNovaSta"
    Me.btnNovaSta.Size = New System.Drawing.Size(66, 21)
    Me.btnNovaSta.TabIndex = 7
    Me.btnNovaSta.Text = "Novi"
    '
    'GCSta
    '
    Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GCSta.Location = New System.Drawing.Point(22, 76)
    Me.GCSta.MainView = Me.GVSta
    Me.GCSta.Name = "GCSta"
    Me.GCSta.Size = New System.Drawing.Size(617, 357)
    Me.GCSta.TabIndex = 6
    Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
    '
    'GVSta
    '
    Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSta_Sifra, Me.colSta_Naziv, Me.colSta_Kol})
    Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GVSta.GridControl = Me.GCSta
    Me.GVSta.Name = "GVSta"
    Me.GVSta.OptionsLayout.StoreAllOptions = True
    Me.GVSta.OptionsLayout.StoreAppearance = True
    Me.GVSta.OptionsNavigation.UseTabKey = False
    Me.GVSta.OptionsView.ShowGroupPanel = False
    Me.GVSta.OptionsView.ShowIndicator = False
    Me.GVSta.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSta_Sifra, DevExpress.Data.ColumnSortOrder.Ascending)})
    '
    'colSta_Sifra
    '
    Me.colSta_Sifra.Caption = "sifra"
    Me.colSta_Sifra.FieldName = "TEM_SIFRA"
    Me.colSta_Sifra.Name = "colSta_Sifra"
    Me.colSta_Sifra.OptionsColumn.AllowEdit = False
    Me.colSta_Sifra.OptionsColumn.AllowFocus = False
    Me.colSta_Sifra.OptionsColumn.FixedWidth = True
    Me.colSta_Sifra.OptionsFilter.AllowAutoFilter = False
    Me.colSta_Sifra.OptionsFilter.AllowFilter = False
    Me.colSta_Sifra.Visible = True
    Me.colSta_Sifra.VisibleIndex = 0
    Me.colSta_Sifra.Width = 123
    '
    'colSta_Naziv
    '
    Me.colSta_Naziv.Caption = "naziv"
    Me.colSta_Naziv.FieldName = "ART_NAZIV"
    Me.colSta_Naziv.Name = "colSta_Naziv"
    Me.colSta_Naziv.OptionsColumn.AllowEdit = False
    Me.colSta_Naziv.OptionsColumn.AllowFocus = False
    Me.colSta_Naziv.OptionsFilter.AllowAutoFilter = False
    Me.colSta_Naziv.OptionsFilter.AllowFilter = False
    Me.colSta_Naziv.Visible = True
    Me.colSta_Naziv.VisibleIndex = 1
    Me.colSta_Naziv.Width = 367
    '
    'colSta_Kol
    '
    Me.colSta_Kol.AppearanceCell.Options.UseTextOptions = True
    Me.colSta_Kol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colSta_Kol.AppearanceHeader.Options.UseTextOptions = True
    Me.colSta_Kol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colSta_Kol.Caption = "kol"
    Me.colSta_Kol.DisplayFormat.FormatString = "n2"
    Me.colSta_Kol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colSta_Kol.FieldName = "TEM_KOL"
    Me.colSta_Kol.Name = "colSta_Kol"
    Me.colSta_Kol.OptionsFilter.AllowAutoFilter = False
    Me.colSta_Kol.OptionsFilter.AllowFilter = False
    Me.colSta_Kol.Visible = True
    Me.colSta_Kol.VisibleIndex = 2
    Me.colSta_Kol.Width = 125
    '
    'txtNaziv
    '
    Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtNaziv.EditValue = ""
    Me.txtNaziv.EnterMoveNextControl = True
    Me.txtNaziv.Location = New System.Drawing.Point(22, 50)
    Me.txtNaziv.Name = "txtNaziv"
    Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.txtNaziv.Properties.MaxLength = 64
    Me.txtNaziv.Size = New System.Drawing.Size(617, 20)
    Me.txtNaziv.TabIndex = 5
    '
    'lblNaziv
    '
    Me.lblNaziv.Location = New System.Drawing.Point(22, 31)
    Me.lblNaziv.Name = "lblNaziv"
    Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
    Me.lblNaziv.TabIndex = 4
    Me.lblNaziv.Text = "lblNaziv"
    '
    'PrintGControl
    '
    Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
    Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
    Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
    Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
    '
    'PrintableComponentLink1
    '
    Me.PrintableComponentLink1.Component = Me.GCSta
    Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
    Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
    '
    'SVNormativiForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnIzlaz
    Me.ClientSize = New System.Drawing.Size(784, 562)
    Me.Controls.Add(Me.PNL)
    Me.Controls.Add(Me.cboOpcije)
    Me.Controls.Add(Me.PictureEdit1)
    Me.Controls.Add(Me.btnIzlaz)
    Me.Controls.Add(Me.btnPrintaj)
    Me.Controls.Add(Me.btnBrisi)
    Me.Controls.Add(Me.btnIzmjeni)
    Me.Controls.Add(Me.btnNovi)
    Me.Controls.Add(Me.GControl)
    Me.Controls.Add(Me.lblTIP)
    Me.HelpButton = True
    Me.IconOptions.ShowIcon = False
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(640, 480)
    Me.Name = "SVNormativiForm"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "SVNormativiForm"
    CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PNL, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PNL.ResumeLayout(False)
    Me.PNL.PerformLayout()
    CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
  Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
  Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
  Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents PNL As DevExpress.XtraEditors.GroupControl
  Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
  Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
  Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colSta_Sifra As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colSta_Naziv As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colSta_Kol As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents btnNovaSta As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
  Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
