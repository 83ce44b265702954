Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildMasineSifrarnnik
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuildMasineSifrarnnik))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_MasinaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Naziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Cijena = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblCijena = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.txtJM = New DevExpress.XtraEditors.TextEdit()
        Me.lblJM = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.txtMasinaID = New DevExpress.XtraEditors.TextEdit()
        Me.lblMasinaID = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMasinaID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(716, 11)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 4
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 100)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(650, 454)
        Me.GControl.TabIndex = 3
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_MasinaID, Me.col_Naziv, Me.col_JM, Me.col_Cijena})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.col_MasinaID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'col_MasinaID
        '
        Me.col_MasinaID.FieldName = "MAS_ID"
        Me.col_MasinaID.Name = "col_MasinaID"
        Me.col_MasinaID.OptionsColumn.AllowEdit = False
        Me.col_MasinaID.OptionsColumn.AllowFocus = False
        Me.col_MasinaID.Visible = True
        Me.col_MasinaID.VisibleIndex = 0
        Me.col_MasinaID.Width = 81
        '
        'col_Naziv
        '
        Me.col_Naziv.FieldName = "MAS_NAZIV"
        Me.col_Naziv.Name = "col_Naziv"
        Me.col_Naziv.OptionsColumn.AllowEdit = False
        Me.col_Naziv.OptionsColumn.AllowFocus = False
        Me.col_Naziv.Visible = True
        Me.col_Naziv.VisibleIndex = 1
        Me.col_Naziv.Width = 413
        '
        'col_JM
        '
        Me.col_JM.FieldName = "MAS_JM"
        Me.col_JM.Name = "col_JM"
        Me.col_JM.OptionsColumn.AllowEdit = False
        Me.col_JM.OptionsColumn.AllowFocus = False
        Me.col_JM.Visible = True
        Me.col_JM.VisibleIndex = 2
        Me.col_JM.Width = 51
        '
        'col_Cijena
        '
        Me.col_Cijena.AppearanceCell.Options.UseTextOptions = True
        Me.col_Cijena.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Cijena.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Cijena.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Cijena.DisplayFormat.FormatString = "n2"
        Me.col_Cijena.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Cijena.FieldName = "MAS_CIJENA"
        Me.col_Cijena.Name = "col_Cijena"
        Me.col_Cijena.OptionsColumn.AllowEdit = False
        Me.col_Cijena.OptionsColumn.AllowFocus = False
        Me.col_Cijena.Visible = True
        Me.col_Cijena.VisibleIndex = 3
        Me.col_Cijena.Width = 101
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
        Me.lblTIP.Location = New System.Drawing.Point(-4, -5)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(809, 80)
        Me.lblTIP.TabIndex = 2
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
    "ni plan kliknite na Print."
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(130, 331)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(650, 454)
        Me.xTC.TabIndex = 8
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lblCijena)
        Me.xTP1.Controls.Add(Me.ceCijena)
        Me.xTP1.Controls.Add(Me.txtJM)
        Me.xTP1.Controls.Add(Me.lblJM)
        Me.xTP1.Controls.Add(Me.txtNaziv)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.Controls.Add(Me.txtMasinaID)
        Me.xTP1.Controls.Add(Me.lblMasinaID)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(643, 425)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lblCijena
        '
        Me.lblCijena.Location = New System.Drawing.Point(85, 245)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Size = New System.Drawing.Size(40, 13)
        Me.lblCijena.TabIndex = 7
        Me.lblCijena.Text = "lblCijena"
        '
        'ceCijena
        '
        Me.ceCijena.EnterMoveNextControl = True
        Me.ceCijena.Location = New System.Drawing.Point(85, 264)
        Me.ceCijena.Name = "ceCijena"
        Me.ceCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.EditFormat.FormatString = "n2"
        Me.ceCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.Precision = 2
        Me.ceCijena.Size = New System.Drawing.Size(126, 20)
        Me.ceCijena.TabIndex = 6
        '
        'txtJM
        '
        Me.txtJM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJM.EditValue = ""
        Me.txtJM.EnterMoveNextControl = True
        Me.txtJM.Location = New System.Drawing.Point(85, 205)
        Me.txtJM.Name = "txtJM"
        Me.txtJM.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJM.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJM.Properties.MaxLength = 3
        Me.txtJM.Size = New System.Drawing.Size(126, 20)
        Me.txtJM.TabIndex = 5
        '
        'lblJM
        '
        Me.lblJM.Location = New System.Drawing.Point(85, 186)
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Size = New System.Drawing.Size(23, 13)
        Me.lblJM.TabIndex = 4
        Me.lblJM.Text = "lblJM"
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EditValue = ""
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(85, 140)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 50
        Me.txtNaziv.Size = New System.Drawing.Size(378, 20)
        Me.txtNaziv.TabIndex = 3
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(85, 121)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 2
        Me.lblNaziv.Text = "lblNaziv"
        '
        'txtMasinaID
        '
        Me.txtMasinaID.EditValue = ""
        Me.txtMasinaID.EnterMoveNextControl = True
        Me.txtMasinaID.Location = New System.Drawing.Point(85, 82)
        Me.txtMasinaID.Name = "txtMasinaID"
        Me.txtMasinaID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtMasinaID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtMasinaID.Properties.MaxLength = 6
        Me.txtMasinaID.Size = New System.Drawing.Size(126, 20)
        Me.txtMasinaID.TabIndex = 1
        '
        'lblMasinaID
        '
        Me.lblMasinaID.Location = New System.Drawing.Point(85, 63)
        Me.lblMasinaID.Name = "lblMasinaID"
        Me.lblMasinaID.Size = New System.Drawing.Size(54, 13)
        Me.lblMasinaID.TabIndex = 0
        Me.lblMasinaID.Text = "lblMasinaID"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(684, 520)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 13
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(684, 480)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 12
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(684, 442)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 11
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(684, 404)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 10
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(684, 366)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 9
        Me.btnNovi.Text = "Novi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Image.Format = System.Drawing.Imaging.ImageFormat.Png
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Company d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.PrintingSystem = Me.PrintGControl
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'BuildMasineSifrarnnik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lblTIP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BuildMasineSifrarnnik"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "masine"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMasinaID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_MasinaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Naziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtJM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblJM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMasinaID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMasinaID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents lblCijena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijena As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents col_Cijena As DevExpress.XtraGrid.Columns.GridColumn
End Class
