Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RatesForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RatesForm))
        Me.GCTipKat = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_TIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_KAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCRates = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_RAT_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_RAT_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblKat = New DevExpress.XtraEditors.LabelControl()
        Me.txtKat = New DevExpress.XtraEditors.TextEdit()
        Me.lblUsluga = New DevExpress.XtraEditors.LabelControl()
        Me.cboUsluga = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.txtTip = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipSobe = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GCTipKat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.txtKat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsluga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCTipKat
        '
        Me.GCTipKat.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCTipKat.Location = New System.Drawing.Point(12, 83)
        Me.GCTipKat.MainView = Me.GridView1
        Me.GCTipKat.Name = "GCTipKat"
        Me.GCTipKat.Size = New System.Drawing.Size(173, 471)
        Me.GCTipKat.TabIndex = 50
        Me.GCTipKat.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_TIP, Me.col_KAT})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.GCTipKat
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'col_TIP
        '
        Me.col_TIP.Caption = "tip"
        Me.col_TIP.FieldName = "SOB_TIPID"
        Me.col_TIP.Name = "col_TIP"
        Me.col_TIP.OptionsColumn.AllowEdit = False
        Me.col_TIP.OptionsColumn.AllowFocus = False
        Me.col_TIP.OptionsColumn.FixedWidth = True
        Me.col_TIP.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_TIP.Visible = True
        Me.col_TIP.VisibleIndex = 0
        Me.col_TIP.Width = 73
        '
        'col_KAT
        '
        Me.col_KAT.Caption = "kat"
        Me.col_KAT.FieldName = "SOB_KATEGORIJAID"
        Me.col_KAT.Name = "col_KAT"
        Me.col_KAT.OptionsColumn.AllowEdit = False
        Me.col_KAT.OptionsColumn.AllowFocus = False
        Me.col_KAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_KAT.Visible = True
        Me.col_KAT.VisibleIndex = 1
        Me.col_KAT.Width = 96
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
        Me.lblTIP.Location = New System.Drawing.Point(-3, -3)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(796, 80)
        Me.lblTIP.TabIndex = 51
        Me.lblTIP.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" & _
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati konti" & _
    "ni plan kliknite na Print."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(716, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 52
        '
        'GCRates
        '
        Me.GCRates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCRates.Location = New System.Drawing.Point(191, 83)
        Me.GCRates.MainView = Me.GView
        Me.GCRates.Name = "GCRates"
        Me.GCRates.Size = New System.Drawing.Size(469, 471)
        Me.GCRates.TabIndex = 53
        Me.GCRates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_RAT_ID, Me.col_RAT_SIFRA, Me.col_ART_NAZIV, Me.col_SKC_CIJENASA})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCRates
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'col_RAT_ID
        '
        Me.col_RAT_ID.Caption = "id"
        Me.col_RAT_ID.FieldName = "RAT_ID"
        Me.col_RAT_ID.Name = "col_RAT_ID"
        Me.col_RAT_ID.OptionsColumn.AllowEdit = False
        Me.col_RAT_ID.OptionsColumn.AllowFocus = False
        Me.col_RAT_ID.OptionsColumn.FixedWidth = True
        Me.col_RAT_ID.Width = 81
        '
        'col_RAT_SIFRA
        '
        Me.col_RAT_SIFRA.Caption = "sifra"
        Me.col_RAT_SIFRA.FieldName = "RAT_SIFRA"
        Me.col_RAT_SIFRA.Name = "col_RAT_SIFRA"
        Me.col_RAT_SIFRA.OptionsColumn.AllowEdit = False
        Me.col_RAT_SIFRA.OptionsColumn.AllowFocus = False
        Me.col_RAT_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_RAT_SIFRA.Visible = True
        Me.col_RAT_SIFRA.VisibleIndex = 0
        Me.col_RAT_SIFRA.Width = 60
        '
        'col_ART_NAZIV
        '
        Me.col_ART_NAZIV.Caption = "naziv"
        Me.col_ART_NAZIV.FieldName = "ART_NAZIV"
        Me.col_ART_NAZIV.Name = "col_ART_NAZIV"
        Me.col_ART_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_ART_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_ART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ART_NAZIV.Visible = True
        Me.col_ART_NAZIV.VisibleIndex = 1
        Me.col_ART_NAZIV.Width = 200
        '
        'col_SKC_CIJENASA
        '
        Me.col_SKC_CIJENASA.AppearanceHeader.Options.UseTextOptions = True
        Me.col_SKC_CIJENASA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_SKC_CIJENASA.Caption = "cijena"
        Me.col_SKC_CIJENASA.DisplayFormat.FormatString = "N2"
        Me.col_SKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.col_SKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.col_SKC_CIJENASA.Name = "col_SKC_CIJENASA"
        Me.col_SKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.col_SKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.col_SKC_CIJENASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_SKC_CIJENASA.Visible = True
        Me.col_SKC_CIJENASA.VisibleIndex = 2
        Me.col_SKC_CIJENASA.Width = 117
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(684, 521)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 58
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(684, 481)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 57
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(684, 443)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 56
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(684, 405)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 55
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(684, 367)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 54
        Me.btnNovi.Text = "Novi"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(758, 83)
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
        Me.cboOpcije.Size = New System.Drawing.Size(22, 18)
        Me.cboOpcije.TabIndex = 59
        '
        'xTC
        '
        Me.xTC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(696, 157)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(469, 454)
        Me.xTC.TabIndex = 60
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.lblKat)
        Me.xTP1.Controls.Add(Me.txtKat)
        Me.xTP1.Controls.Add(Me.lblUsluga)
        Me.xTP1.Controls.Add(Me.cboUsluga)
        Me.xTP1.Controls.Add(Me.ceAktivno)
        Me.xTP1.Controls.Add(Me.txtTip)
        Me.xTP1.Controls.Add(Me.lblTipSobe)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(467, 429)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'lblKat
        '
        Me.lblKat.Location = New System.Drawing.Point(70, 142)
        Me.lblKat.Name = "lblKat"
        Me.lblKat.Size = New System.Drawing.Size(26, 13)
        Me.lblKat.TabIndex = 16
        Me.lblKat.Text = "lblKat"
        '
        'txtKat
        '
        Me.txtKat.Enabled = False
        Me.txtKat.EnterMoveNextControl = True
        Me.txtKat.Location = New System.Drawing.Point(70, 161)
        Me.txtKat.Name = "txtKat"
        Me.txtKat.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKat.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKat.Properties.MaxLength = 8
        Me.txtKat.Size = New System.Drawing.Size(126, 20)
        Me.txtKat.TabIndex = 15
        '
        'lblUsluga
        '
        Me.lblUsluga.Location = New System.Drawing.Point(70, 204)
        Me.lblUsluga.Name = "lblUsluga"
        Me.lblUsluga.Size = New System.Drawing.Size(42, 13)
        Me.lblUsluga.TabIndex = 14
        Me.lblUsluga.Text = "lblUsluga"
        '
        'cboUsluga
        '
        Me.cboUsluga.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboUsluga.EnterMoveNextControl = True
        Me.cboUsluga.Location = New System.Drawing.Point(70, 223)
        Me.cboUsluga.Name = "cboUsluga"
        Me.cboUsluga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboUsluga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboUsluga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsluga.Properties.DropDownRows = 20
        Me.cboUsluga.Properties.ImmediatePopup = True
        Me.cboUsluga.Properties.NullText = ""
        Me.cboUsluga.Properties.PopupWidth = 440
        Me.cboUsluga.Properties.ShowFooter = False
        Me.cboUsluga.Properties.ShowHeader = False
        Me.cboUsluga.Size = New System.Drawing.Size(345, 20)
        Me.cboUsluga.TabIndex = 3
        '
        'ceAktivno
        '
        Me.ceAktivno.Location = New System.Drawing.Point(68, 272)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(281, 20)
        Me.ceAktivno.TabIndex = 7
        '
        'txtTip
        '
        Me.txtTip.Enabled = False
        Me.txtTip.EnterMoveNextControl = True
        Me.txtTip.Location = New System.Drawing.Point(70, 103)
        Me.txtTip.Name = "txtTip"
        Me.txtTip.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTip.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTip.Properties.MaxLength = 8
        Me.txtTip.Size = New System.Drawing.Size(126, 20)
        Me.txtTip.TabIndex = 1
        '
        'lblTipSobe
        '
        Me.lblTipSobe.Location = New System.Drawing.Point(70, 84)
        Me.lblTipSobe.Name = "lblTipSobe"
        Me.lblTipSobe.Size = New System.Drawing.Size(48, 13)
        Me.lblTipSobe.TabIndex = 0
        Me.lblTipSobe.Text = "lblTipSobe"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Šifrarnik sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Sobe"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Sobe"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Sobe"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCRates
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'RatesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCRates)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.GCTipKat)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "RatesForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RatesForm"
        CType(Me.GCTipKat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.txtKat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsluga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCTipKat As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_KAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCRates As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_RAT_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_RAT_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_SKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblKat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUsluga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUsluga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTip As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTipSobe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
