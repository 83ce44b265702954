<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateDodaciForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlateDodaciForm))
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPLD_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLD_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLD_KONTOO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLD_KONTOT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPLD_VEZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtVeza = New DevExpress.XtraEditors.TextEdit()
        Me.lblVeza = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoT = New DevExpress.XtraEditors.TextEdit()
        Me.lbnKontoT = New DevExpress.XtraEditors.LabelControl()
        Me.lblKontoT = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontoO = New DevExpress.XtraEditors.TextEdit()
        Me.lbnKontoO = New DevExpress.XtraEditors.LabelControl()
        Me.lblKontoO = New DevExpress.XtraEditors.LabelControl()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent11 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtVeza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKontoO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(693, 80)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" & _
    "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(617, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 0
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(12, 86)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(562, 432)
        Me.GCC.TabIndex = 1
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPLD_ID, Me.colPLD_NAZIV, Me.colPLD_KONTOO, Me.colPLD_KONTOT, Me.colPLD_VEZA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.Name = "GView"
        Me.GView.OptionsCustomization.AllowColumnMoving = False
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colPLD_ID
        '
        Me.colPLD_ID.FieldName = "PLD_ID"
        Me.colPLD_ID.Name = "colPLD_ID"
        Me.colPLD_ID.OptionsColumn.AllowEdit = False
        Me.colPLD_ID.OptionsColumn.AllowFocus = False
        Me.colPLD_ID.OptionsColumn.FixedWidth = True
        Me.colPLD_ID.Width = 81
        '
        'colPLD_NAZIV
        '
        Me.colPLD_NAZIV.FieldName = "PLD_NAZIV"
        Me.colPLD_NAZIV.Name = "colPLD_NAZIV"
        Me.colPLD_NAZIV.OptionsColumn.AllowEdit = False
        Me.colPLD_NAZIV.OptionsColumn.AllowFocus = False
        Me.colPLD_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLD_NAZIV.Visible = True
        Me.colPLD_NAZIV.VisibleIndex = 0
        Me.colPLD_NAZIV.Width = 350
        '
        'colPLD_KONTOO
        '
        Me.colPLD_KONTOO.FieldName = "PLD_KONTOO"
        Me.colPLD_KONTOO.Name = "colPLD_KONTOO"
        Me.colPLD_KONTOO.OptionsColumn.AllowEdit = False
        Me.colPLD_KONTOO.OptionsColumn.AllowFocus = False
        Me.colPLD_KONTOO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLD_KONTOO.Visible = True
        Me.colPLD_KONTOO.VisibleIndex = 1
        Me.colPLD_KONTOO.Width = 103
        '
        'colPLD_KONTOT
        '
        Me.colPLD_KONTOT.FieldName = "PLD_KONTOT"
        Me.colPLD_KONTOT.Name = "colPLD_KONTOT"
        Me.colPLD_KONTOT.OptionsColumn.AllowEdit = False
        Me.colPLD_KONTOT.OptionsColumn.AllowFocus = False
        Me.colPLD_KONTOT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPLD_KONTOT.Visible = True
        Me.colPLD_KONTOT.VisibleIndex = 2
        Me.colPLD_KONTOT.Width = 107
        '
        'colPLD_VEZA
        '
        Me.colPLD_VEZA.FieldName = "PLD_VEZA"
        Me.colPLD_VEZA.Name = "colPLD_VEZA"
        Me.colPLD_VEZA.OptionsColumn.AllowEdit = False
        Me.colPLD_VEZA.OptionsColumn.AllowFocus = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(585, 486)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 6
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(585, 446)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 5
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(585, 408)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 4
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(585, 370)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 3
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(585, 332)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 2
        Me.btnNovi.Text = "Novi"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(180, 86)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(562, 432)
        Me.xTC.TabIndex = 9
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.txtVeza)
        Me.xTP1.Controls.Add(Me.lblVeza)
        Me.xTP1.Controls.Add(Me.txtKontoT)
        Me.xTP1.Controls.Add(Me.lbnKontoT)
        Me.xTP1.Controls.Add(Me.lblKontoT)
        Me.xTP1.Controls.Add(Me.txtKontoO)
        Me.xTP1.Controls.Add(Me.lbnKontoO)
        Me.xTP1.Controls.Add(Me.lblKontoO)
        Me.xTP1.Controls.Add(Me.txtNaziv)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(560, 407)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'txtVeza
        '
        Me.txtVeza.EditValue = ""
        Me.txtVeza.EnterMoveNextControl = True
        Me.txtVeza.Location = New System.Drawing.Point(85, 320)
        Me.txtVeza.Name = "txtVeza"
        Me.txtVeza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVeza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVeza.Properties.MaxLength = 20
        Me.txtVeza.Size = New System.Drawing.Size(127, 20)
        Me.txtVeza.TabIndex = 9
        '
        'lblVeza
        '
        Me.lblVeza.Location = New System.Drawing.Point(85, 301)
        Me.lblVeza.Name = "lblVeza"
        Me.lblVeza.Size = New System.Drawing.Size(33, 13)
        Me.lblVeza.TabIndex = 8
        Me.lblVeza.Text = "lblVeza"
        '
        'txtKontoT
        '
        Me.txtKontoT.EnterMoveNextControl = True
        Me.txtKontoT.Location = New System.Drawing.Point(85, 258)
        Me.txtKontoT.Name = "txtKontoT"
        Me.txtKontoT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoT.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKontoT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoT.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKontoT.Properties.MaxLength = 10
        Me.txtKontoT.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoT.TabIndex = 6
        '
        'lbnKontoT
        '
        Me.lbnKontoT.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKontoT.Location = New System.Drawing.Point(225, 258)
        Me.lbnKontoT.Name = "lbnKontoT"
        Me.lbnKontoT.Size = New System.Drawing.Size(312, 20)
        Me.lbnKontoT.TabIndex = 7
        Me.lbnKontoT.Text = "lbnKontoT"
        '
        'lblKontoT
        '
        Me.lblKontoT.Location = New System.Drawing.Point(85, 239)
        Me.lblKontoT.Name = "lblKontoT"
        Me.lblKontoT.Size = New System.Drawing.Size(44, 13)
        Me.lblKontoT.TabIndex = 5
        Me.lblKontoT.Text = "lblKontoT"
        '
        'txtKontoO
        '
        Me.txtKontoO.EnterMoveNextControl = True
        Me.txtKontoO.Location = New System.Drawing.Point(85, 200)
        Me.txtKontoO.Name = "txtKontoO"
        Me.txtKontoO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoO.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKontoO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoO.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKontoO.Properties.MaxLength = 10
        Me.txtKontoO.Size = New System.Drawing.Size(127, 20)
        Me.txtKontoO.TabIndex = 3
        '
        'lbnKontoO
        '
        Me.lbnKontoO.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKontoO.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.lbnKontoO.Location = New System.Drawing.Point(225, 200)
        Me.lbnKontoO.Name = "lbnKontoO"
        Me.lbnKontoO.Size = New System.Drawing.Size(312, 20)
        Me.lbnKontoO.TabIndex = 4
        Me.lbnKontoO.Text = "lbnKontoO"
        '
        'lblKontoO
        '
        Me.lblKontoO.Location = New System.Drawing.Point(85, 181)
        Me.lblKontoO.Name = "lblKontoO"
        Me.lblKontoO.Size = New System.Drawing.Size(46, 13)
        Me.lblKontoO.TabIndex = 2
        Me.lblKontoO.Text = "lblKontoO"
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
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(292, 20)
        Me.txtNaziv.TabIndex = 1
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(85, 121)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 0
        Me.lblNaziv.Text = "lblNaziv"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Plate Dodaci"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Plate Dodaci"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Plate Dodaci"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Plate Dodaci"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Plate Dodaci"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent11})
        '
        'PrintableComponent11
        '
        Me.PrintableComponent11.Component = Me.GCC
        Me.PrintableComponent11.Margins = New System.Drawing.Printing.Margins(70, 40, 40, 40)
        Me.PrintableComponent11.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent11.PrintingSystemBase = Me.PrintGControl
        '
        'PlateDodaciForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(693, 530)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PlateDodaciForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(680, 530)
        Me.Name = "PlateDodaciForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateDodaciForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtVeza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKontoO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPLD_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLD_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent11 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents lblKontoO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKontoO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontoT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnKontoT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKontoT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colPLD_KONTOO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLD_KONTOT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtVeza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVeza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colPLD_VEZA As DevExpress.XtraGrid.Columns.GridColumn

End Class
