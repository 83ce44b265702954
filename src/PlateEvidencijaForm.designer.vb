<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateEvidencijaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlateEvidencijaForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.gcPeriod = New DevExpress.XtraGrid.GridControl()
        Me.GVPeriod = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEV_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMjesec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEV_DIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEV_MJESEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCOdjel = New DevExpress.XtraGrid.GridControl()
        Me.GVOdjel = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_ODJEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCZaposleni = New DevExpress.XtraGrid.GridControl()
        Me.GVZaposleni = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ODJEL2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Otisao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCEvidencija = New DevExpress.XtraGrid.GridControl()
        Me.GVEvidencija = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.kolEV_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_GODINA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_MJESEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolMjesec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_DIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_RADNIKID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolRadnik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_VRSTARADAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolVrstaRada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_SATI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_PRIJAVIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolPrijavio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_VERIFICIRAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolVerificirao = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolEV_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.kolOdjel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.popupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popTimeSheet = New DevExpress.XtraBars.BarButtonItem()
        Me.popTimeSheetVrijeme = New DevExpress.XtraBars.BarButtonItem()
        Me.popTimeSheetVrijeme917 = New DevExpress.XtraBars.BarButtonItem()
        Me.popTimeSheetVrijeme715 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.popRekapSin = New DevExpress.XtraBars.BarButtonItem()
        Me.popRekapAna = New DevExpress.XtraBars.BarButtonItem()
        Me.popEvidencijaNova = New DevExpress.XtraBars.BarButtonItem()
        Me.popEvidencijaNova816 = New DevExpress.XtraBars.BarButtonItem()
        Me.popEvidencijaNova917 = New DevExpress.XtraBars.BarButtonItem()
        Me.popEvidencijaNova715 = New DevExpress.XtraBars.BarButtonItem()
        Me.popEvidencijaNova81630 = New DevExpress.XtraBars.BarButtonItem()
        Me.popEvidencijaNova91730 = New DevExpress.XtraBars.BarButtonItem()
        Me.popEvidencijaIzdvojena = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.cePrikaziSveZaposlene = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCOdjel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVOdjel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCZaposleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVZaposleni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCEvidencija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVEvidencija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePrikaziSveZaposlene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 2
        '
        'gcPeriod
        '
        Me.gcPeriod.Location = New System.Drawing.Point(8, 8)
        Me.gcPeriod.MainView = Me.GVPeriod
        Me.gcPeriod.Name = "gcPeriod"
        Me.gcPeriod.Size = New System.Drawing.Size(235, 193)
        Me.gcPeriod.TabIndex = 18
        Me.gcPeriod.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPeriod})
        '
        'GVPeriod
        '
        Me.GVPeriod.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEV_GODINA, Me.colMjesec, Me.colEV_DIO, Me.colEV_MJESEC})
        Me.GVPeriod.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVPeriod.GridControl = Me.gcPeriod
        Me.GVPeriod.Name = "GVPeriod"
        Me.GVPeriod.OptionsBehavior.Editable = False
        Me.GVPeriod.OptionsBehavior.ReadOnly = True
        Me.GVPeriod.OptionsLayout.StoreAllOptions = True
        Me.GVPeriod.OptionsLayout.StoreAppearance = True
        Me.GVPeriod.OptionsNavigation.UseTabKey = False
        Me.GVPeriod.OptionsView.ShowAutoFilterRow = True
        Me.GVPeriod.OptionsView.ShowGroupPanel = False
        Me.GVPeriod.OptionsView.ShowIndicator = False
        '
        'colEV_GODINA
        '
        Me.colEV_GODINA.AppearanceCell.Options.UseTextOptions = True
        Me.colEV_GODINA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colEV_GODINA.AppearanceHeader.Options.UseTextOptions = True
        Me.colEV_GODINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colEV_GODINA.Caption = "godina"
        Me.colEV_GODINA.FieldName = "EV_GODINA"
        Me.colEV_GODINA.Name = "colEV_GODINA"
        Me.colEV_GODINA.OptionsColumn.AllowEdit = False
        Me.colEV_GODINA.OptionsColumn.AllowFocus = False
        Me.colEV_GODINA.OptionsColumn.AllowMove = False
        Me.colEV_GODINA.OptionsColumn.AllowShowHide = False
        Me.colEV_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colEV_GODINA.Visible = True
        Me.colEV_GODINA.VisibleIndex = 0
        '
        'colMjesec
        '
        Me.colMjesec.Caption = "mjesec"
        Me.colMjesec.FieldName = "Mjesec"
        Me.colMjesec.Name = "colMjesec"
        Me.colMjesec.OptionsColumn.AllowEdit = False
        Me.colMjesec.OptionsColumn.AllowFocus = False
        Me.colMjesec.OptionsColumn.AllowMove = False
        Me.colMjesec.OptionsColumn.AllowShowHide = False
        Me.colMjesec.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMjesec.Visible = True
        Me.colMjesec.VisibleIndex = 1
        '
        'colEV_DIO
        '
        Me.colEV_DIO.AppearanceCell.Options.UseTextOptions = True
        Me.colEV_DIO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEV_DIO.AppearanceHeader.Options.UseTextOptions = True
        Me.colEV_DIO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEV_DIO.Caption = "dio"
        Me.colEV_DIO.FieldName = "EV_DIO"
        Me.colEV_DIO.Name = "colEV_DIO"
        Me.colEV_DIO.OptionsColumn.AllowEdit = False
        Me.colEV_DIO.OptionsColumn.AllowFocus = False
        Me.colEV_DIO.OptionsColumn.AllowMove = False
        Me.colEV_DIO.OptionsColumn.AllowShowHide = False
        Me.colEV_DIO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colEV_DIO.Visible = True
        Me.colEV_DIO.VisibleIndex = 2
        '
        'colEV_MJESEC
        '
        Me.colEV_MJESEC.Caption = "MJESEC"
        Me.colEV_MJESEC.FieldName = "EV_MJESEC"
        Me.colEV_MJESEC.Name = "colEV_MJESEC"
        Me.colEV_MJESEC.OptionsColumn.AllowEdit = False
        Me.colEV_MJESEC.OptionsColumn.AllowFocus = False
        Me.colEV_MJESEC.OptionsColumn.AllowMove = False
        Me.colEV_MJESEC.OptionsColumn.AllowShowHide = False
        Me.colEV_MJESEC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'GCOdjel
        '
        Me.GCOdjel.Location = New System.Drawing.Point(8, 207)
        Me.GCOdjel.MainView = Me.GVOdjel
        Me.GCOdjel.Name = "GCOdjel"
        Me.GCOdjel.Size = New System.Drawing.Size(235, 193)
        Me.GCOdjel.TabIndex = 19
        Me.GCOdjel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVOdjel})
        '
        'GVOdjel
        '
        Me.GVOdjel.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_ODJEL})
        Me.GVOdjel.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVOdjel.GridControl = Me.GCOdjel
        Me.GVOdjel.Name = "GVOdjel"
        Me.GVOdjel.OptionsBehavior.Editable = False
        Me.GVOdjel.OptionsBehavior.ReadOnly = True
        Me.GVOdjel.OptionsLayout.StoreAllOptions = True
        Me.GVOdjel.OptionsLayout.StoreAppearance = True
        Me.GVOdjel.OptionsNavigation.UseTabKey = False
        Me.GVOdjel.OptionsView.ShowAutoFilterRow = True
        Me.GVOdjel.OptionsView.ShowGroupPanel = False
        Me.GVOdjel.OptionsView.ShowIndicator = False
        '
        'colP_ODJEL
        '
        Me.colP_ODJEL.Caption = "odjel"
        Me.colP_ODJEL.FieldName = "P_ODJEL"
        Me.colP_ODJEL.Name = "colP_ODJEL"
        Me.colP_ODJEL.OptionsColumn.AllowEdit = False
        Me.colP_ODJEL.OptionsColumn.AllowFocus = False
        Me.colP_ODJEL.OptionsColumn.AllowMove = False
        Me.colP_ODJEL.OptionsColumn.AllowShowHide = False
        Me.colP_ODJEL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_ODJEL.Visible = True
        Me.colP_ODJEL.VisibleIndex = 0
        '
        'GCZaposleni
        '
        Me.GCZaposleni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCZaposleni.Location = New System.Drawing.Point(8, 408)
        Me.GCZaposleni.MainView = Me.GVZaposleni
        Me.GCZaposleni.Name = "GCZaposleni"
        Me.GCZaposleni.Size = New System.Drawing.Size(235, 166)
        Me.GCZaposleni.TabIndex = 20
        Me.GCZaposleni.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZaposleni})
        '
        'GVZaposleni
        '
        Me.GVZaposleni.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_NAZIV, Me.colP_ODJEL2, Me.col_Otisao})
        Me.GVZaposleni.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZaposleni.GridControl = Me.GCZaposleni
        Me.GVZaposleni.Name = "GVZaposleni"
        Me.GVZaposleni.OptionsBehavior.Editable = False
        Me.GVZaposleni.OptionsBehavior.ReadOnly = True
        Me.GVZaposleni.OptionsLayout.StoreAllOptions = True
        Me.GVZaposleni.OptionsLayout.StoreAppearance = True
        Me.GVZaposleni.OptionsNavigation.UseTabKey = False
        Me.GVZaposleni.OptionsView.ShowAutoFilterRow = True
        Me.GVZaposleni.OptionsView.ShowGroupPanel = False
        Me.GVZaposleni.OptionsView.ShowIndicator = False
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.Caption = "sifra"
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsColumn.AllowMove = False
        Me.colP_SIFRA.OptionsColumn.AllowShowHide = False
        Me.colP_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 0
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.Caption = "naziv"
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        '
        'colP_ODJEL2
        '
        Me.colP_ODJEL2.Caption = "Odjel"
        Me.colP_ODJEL2.FieldName = "ODJEL2"
        Me.colP_ODJEL2.Name = "colP_ODJEL2"
        Me.colP_ODJEL2.OptionsColumn.AllowEdit = False
        Me.colP_ODJEL2.OptionsColumn.AllowFocus = False
        '
        'col_Otisao
        '
        Me.col_Otisao.Caption = "Otišao"
        Me.col_Otisao.FieldName = "OTISAO"
        Me.col_Otisao.Name = "col_Otisao"
        Me.col_Otisao.OptionsColumn.AllowEdit = False
        Me.col_Otisao.OptionsColumn.AllowFocus = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(676, 569)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 25
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(676, 491)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 23
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(676, 453)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 22
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(676, 415)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 21
        Me.btnNovi.Text = "Novi"
        '
        'GCEvidencija
        '
        Me.GCEvidencija.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCEvidencija.Location = New System.Drawing.Point(249, 8)
        Me.GCEvidencija.MainView = Me.GVEvidencija
        Me.GCEvidencija.Name = "GCEvidencija"
        Me.GCEvidencija.Size = New System.Drawing.Size(421, 592)
        Me.GCEvidencija.TabIndex = 27
        Me.GCEvidencija.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVEvidencija})
        '
        'GVEvidencija
        '
        Me.GVEvidencija.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.kolEV_ID, Me.kolEV_GODINA, Me.kolEV_MJESEC, Me.kolMjesec, Me.kolEV_DIO, Me.kolEV_RADNIKID, Me.kolRadnik, Me.kolEV_VRSTARADAID, Me.kolVrstaRada, Me.kolEV_SATI, Me.kolEV_PRIJAVIO, Me.kolPrijavio, Me.kolEV_VERIFICIRAO, Me.kolVerificirao, Me.kolEV_DATUM, Me.kolEV_NAPOMENA, Me.kolOdjel})
        Me.GVEvidencija.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVEvidencija.GridControl = Me.GCEvidencija
        Me.GVEvidencija.Name = "GVEvidencija"
        Me.GVEvidencija.OptionsBehavior.Editable = False
        Me.GVEvidencija.OptionsBehavior.ReadOnly = True
        Me.GVEvidencija.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVEvidencija.OptionsLayout.StoreAllOptions = True
        Me.GVEvidencija.OptionsLayout.StoreAppearance = True
        Me.GVEvidencija.OptionsNavigation.UseTabKey = False
        Me.GVEvidencija.OptionsView.ShowAutoFilterRow = True
        Me.GVEvidencija.OptionsView.ShowFooter = True
        Me.GVEvidencija.OptionsView.ShowGroupPanel = False
        Me.GVEvidencija.OptionsView.ShowIndicator = False
        '
        'kolEV_ID
        '
        Me.kolEV_ID.Caption = "id"
        Me.kolEV_ID.FieldName = "EV_ID"
        Me.kolEV_ID.Name = "kolEV_ID"
        Me.kolEV_ID.OptionsColumn.AllowEdit = False
        Me.kolEV_ID.OptionsColumn.AllowFocus = False
        Me.kolEV_ID.OptionsColumn.AllowMove = False
        Me.kolEV_ID.OptionsColumn.AllowShowHide = False
        '
        'kolEV_GODINA
        '
        Me.kolEV_GODINA.AppearanceCell.Options.UseTextOptions = True
        Me.kolEV_GODINA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolEV_GODINA.AppearanceHeader.Options.UseTextOptions = True
        Me.kolEV_GODINA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolEV_GODINA.Caption = "godina"
        Me.kolEV_GODINA.FieldName = "EV_GODINA"
        Me.kolEV_GODINA.Name = "kolEV_GODINA"
        Me.kolEV_GODINA.OptionsColumn.AllowEdit = False
        Me.kolEV_GODINA.OptionsColumn.AllowFocus = False
        Me.kolEV_GODINA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolEV_GODINA.Visible = True
        Me.kolEV_GODINA.VisibleIndex = 0
        '
        'kolEV_MJESEC
        '
        Me.kolEV_MJESEC.AppearanceCell.Options.UseTextOptions = True
        Me.kolEV_MJESEC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolEV_MJESEC.AppearanceHeader.Options.UseTextOptions = True
        Me.kolEV_MJESEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolEV_MJESEC.Caption = "mjesec"
        Me.kolEV_MJESEC.FieldName = "EV_MJESEC"
        Me.kolEV_MJESEC.Name = "kolEV_MJESEC"
        Me.kolEV_MJESEC.OptionsColumn.AllowEdit = False
        Me.kolEV_MJESEC.OptionsColumn.AllowFocus = False
        Me.kolEV_MJESEC.OptionsColumn.ShowInCustomizationForm = False
        Me.kolEV_MJESEC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'kolMjesec
        '
        Me.kolMjesec.AppearanceCell.Options.UseTextOptions = True
        Me.kolMjesec.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolMjesec.AppearanceHeader.Options.UseTextOptions = True
        Me.kolMjesec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolMjesec.Caption = "mjesec"
        Me.kolMjesec.FieldName = "Mjesec"
        Me.kolMjesec.Name = "kolMjesec"
        Me.kolMjesec.OptionsColumn.AllowEdit = False
        Me.kolMjesec.OptionsColumn.AllowFocus = False
        Me.kolMjesec.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolMjesec.Visible = True
        Me.kolMjesec.VisibleIndex = 1
        '
        'kolEV_DIO
        '
        Me.kolEV_DIO.AppearanceCell.Options.UseTextOptions = True
        Me.kolEV_DIO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolEV_DIO.AppearanceHeader.Options.UseTextOptions = True
        Me.kolEV_DIO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.kolEV_DIO.Caption = "dio"
        Me.kolEV_DIO.FieldName = "EV_DIO"
        Me.kolEV_DIO.Name = "kolEV_DIO"
        Me.kolEV_DIO.OptionsColumn.AllowEdit = False
        Me.kolEV_DIO.OptionsColumn.AllowFocus = False
        Me.kolEV_DIO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolEV_DIO.Visible = True
        Me.kolEV_DIO.VisibleIndex = 2
        '
        'kolEV_RADNIKID
        '
        Me.kolEV_RADNIKID.Caption = "radnik"
        Me.kolEV_RADNIKID.FieldName = "EV_RADNIKID"
        Me.kolEV_RADNIKID.Name = "kolEV_RADNIKID"
        Me.kolEV_RADNIKID.OptionsColumn.AllowEdit = False
        Me.kolEV_RADNIKID.OptionsColumn.AllowFocus = False
        Me.kolEV_RADNIKID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolEV_RADNIKID.Visible = True
        Me.kolEV_RADNIKID.VisibleIndex = 3
        '
        'kolRadnik
        '
        Me.kolRadnik.Caption = "radnik"
        Me.kolRadnik.FieldName = "Radnik"
        Me.kolRadnik.Name = "kolRadnik"
        Me.kolRadnik.OptionsColumn.AllowEdit = False
        Me.kolRadnik.OptionsColumn.AllowFocus = False
        Me.kolRadnik.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolRadnik.Visible = True
        Me.kolRadnik.VisibleIndex = 4
        '
        'kolEV_VRSTARADAID
        '
        Me.kolEV_VRSTARADAID.Caption = "vr"
        Me.kolEV_VRSTARADAID.FieldName = "EV_VRSTARADAID"
        Me.kolEV_VRSTARADAID.Name = "kolEV_VRSTARADAID"
        Me.kolEV_VRSTARADAID.OptionsColumn.AllowEdit = False
        Me.kolEV_VRSTARADAID.OptionsColumn.AllowFocus = False
        '
        'kolVrstaRada
        '
        Me.kolVrstaRada.Caption = "vrstarada"
        Me.kolVrstaRada.FieldName = "VrstaRada"
        Me.kolVrstaRada.Name = "kolVrstaRada"
        Me.kolVrstaRada.OptionsColumn.AllowEdit = False
        Me.kolVrstaRada.OptionsColumn.AllowFocus = False
        Me.kolVrstaRada.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolVrstaRada.Visible = True
        Me.kolVrstaRada.VisibleIndex = 5
        '
        'kolEV_SATI
        '
        Me.kolEV_SATI.Caption = "sati"
        Me.kolEV_SATI.FieldName = "EV_SATI"
        Me.kolEV_SATI.Name = "kolEV_SATI"
        Me.kolEV_SATI.OptionsColumn.AllowEdit = False
        Me.kolEV_SATI.OptionsColumn.AllowFocus = False
        Me.kolEV_SATI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolEV_SATI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.kolEV_SATI.Visible = True
        Me.kolEV_SATI.VisibleIndex = 6
        '
        'kolEV_PRIJAVIO
        '
        Me.kolEV_PRIJAVIO.Caption = "prijavio"
        Me.kolEV_PRIJAVIO.FieldName = "EV_PRIJAVIO"
        Me.kolEV_PRIJAVIO.Name = "kolEV_PRIJAVIO"
        Me.kolEV_PRIJAVIO.OptionsColumn.AllowEdit = False
        Me.kolEV_PRIJAVIO.OptionsColumn.AllowFocus = False
        Me.kolEV_PRIJAVIO.OptionsColumn.ShowInCustomizationForm = False
        Me.kolEV_PRIJAVIO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'kolPrijavio
        '
        Me.kolPrijavio.Caption = "prijavio"
        Me.kolPrijavio.FieldName = "Prijavio"
        Me.kolPrijavio.Name = "kolPrijavio"
        Me.kolPrijavio.OptionsColumn.AllowEdit = False
        Me.kolPrijavio.OptionsColumn.AllowFocus = False
        Me.kolPrijavio.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolPrijavio.Visible = True
        Me.kolPrijavio.VisibleIndex = 7
        '
        'kolEV_VERIFICIRAO
        '
        Me.kolEV_VERIFICIRAO.Caption = "verificirao"
        Me.kolEV_VERIFICIRAO.FieldName = "EV_VERIFICIRAO"
        Me.kolEV_VERIFICIRAO.Name = "kolEV_VERIFICIRAO"
        Me.kolEV_VERIFICIRAO.OptionsColumn.AllowEdit = False
        Me.kolEV_VERIFICIRAO.OptionsColumn.AllowFocus = False
        Me.kolEV_VERIFICIRAO.OptionsColumn.ShowInCustomizationForm = False
        Me.kolEV_VERIFICIRAO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'kolVerificirao
        '
        Me.kolVerificirao.Caption = "verificirao"
        Me.kolVerificirao.FieldName = "Verificirao"
        Me.kolVerificirao.Name = "kolVerificirao"
        Me.kolVerificirao.OptionsColumn.AllowEdit = False
        Me.kolVerificirao.OptionsColumn.AllowFocus = False
        Me.kolVerificirao.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolVerificirao.Visible = True
        Me.kolVerificirao.VisibleIndex = 8
        '
        'kolEV_DATUM
        '
        Me.kolEV_DATUM.Caption = "datum"
        Me.kolEV_DATUM.FieldName = "EV_DATUM"
        Me.kolEV_DATUM.Name = "kolEV_DATUM"
        Me.kolEV_DATUM.OptionsColumn.AllowEdit = False
        Me.kolEV_DATUM.OptionsColumn.AllowFocus = False
        Me.kolEV_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolEV_DATUM.Visible = True
        Me.kolEV_DATUM.VisibleIndex = 9
        '
        'kolEV_NAPOMENA
        '
        Me.kolEV_NAPOMENA.Caption = "napoomena"
        Me.kolEV_NAPOMENA.FieldName = "EV_NAPOMENA"
        Me.kolEV_NAPOMENA.Name = "kolEV_NAPOMENA"
        Me.kolEV_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.kolEV_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.kolEV_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.kolEV_NAPOMENA.Visible = True
        Me.kolEV_NAPOMENA.VisibleIndex = 10
        '
        'kolOdjel
        '
        Me.kolOdjel.Caption = "odjel"
        Me.kolOdjel.FieldName = "Odjel"
        Me.kolOdjel.Name = "kolOdjel"
        Me.kolOdjel.OptionsColumn.AllowEdit = False
        Me.kolOdjel.OptionsColumn.AllowFocus = False
        Me.kolOdjel.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.kolOdjel.Visible = True
        Me.kolOdjel.VisibleIndex = 11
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
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 8
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 28
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCEvidencija
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.popupPrint
        Me.btnPrint.Location = New System.Drawing.Point(676, 529)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 32)
        Me.btnPrint.TabIndex = 29
        Me.btnPrint.Text = "btnPrint"
        '
        'popupPrint
        '
        Me.popupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popTimeSheet), New DevExpress.XtraBars.LinkPersistInfo(Me.popTimeSheetVrijeme, True), New DevExpress.XtraBars.LinkPersistInfo(Me.popTimeSheetVrijeme917), New DevExpress.XtraBars.LinkPersistInfo(Me.popTimeSheetVrijeme715), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.popRekapSin, True), New DevExpress.XtraBars.LinkPersistInfo(Me.popRekapAna), New DevExpress.XtraBars.LinkPersistInfo(Me.popEvidencijaNova, True), New DevExpress.XtraBars.LinkPersistInfo(Me.popEvidencijaNova816), New DevExpress.XtraBars.LinkPersistInfo(Me.popEvidencijaNova917), New DevExpress.XtraBars.LinkPersistInfo(Me.popEvidencijaNova715), New DevExpress.XtraBars.LinkPersistInfo(Me.popEvidencijaNova81630), New DevExpress.XtraBars.LinkPersistInfo(Me.popEvidencijaNova91730), New DevExpress.XtraBars.LinkPersistInfo(Me.popEvidencijaIzdvojena, True)})
        Me.popupPrint.Manager = Me.BarManager1
        Me.popupPrint.Name = "popupPrint"
        '
        'popTimeSheet
        '
        Me.popTimeSheet.Caption = "popTimeSheet"
        Me.popTimeSheet.Id = 0
        Me.popTimeSheet.Name = "popTimeSheet"
        '
        'popTimeSheetVrijeme
        '
        Me.popTimeSheetVrijeme.Caption = "popTimeSheetVrijeme"
        Me.popTimeSheetVrijeme.Id = 1
        Me.popTimeSheetVrijeme.Name = "popTimeSheetVrijeme"
        '
        'popTimeSheetVrijeme917
        '
        Me.popTimeSheetVrijeme917.Caption = "popTimeSheetVrijeme917"
        Me.popTimeSheetVrijeme917.Id = 2
        Me.popTimeSheetVrijeme917.Name = "popTimeSheetVrijeme917"
        '
        'popTimeSheetVrijeme715
        '
        Me.popTimeSheetVrijeme715.Caption = "popTimeSheetVrijeme715"
        Me.popTimeSheetVrijeme715.Id = 3
        Me.popTimeSheetVrijeme715.Name = "popTimeSheetVrijeme715"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "popTimeSheet81630"
        Me.BarButtonItem1.Id = 4
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "popTimeSheet91730"
        Me.BarButtonItem2.Id = 5
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'popRekapSin
        '
        Me.popRekapSin.Caption = "popRekapSin"
        Me.popRekapSin.Id = 6
        Me.popRekapSin.Name = "popRekapSin"
        '
        'popRekapAna
        '
        Me.popRekapAna.Caption = "popRekapAna"
        Me.popRekapAna.Id = 7
        Me.popRekapAna.Name = "popRekapAna"
        '
        'popEvidencijaNova
        '
        Me.popEvidencijaNova.Caption = "popEvidencijaNova"
        Me.popEvidencijaNova.Id = 8
        Me.popEvidencijaNova.Name = "popEvidencijaNova"
        '
        'popEvidencijaNova816
        '
        Me.popEvidencijaNova816.Caption = "popEvidencijaNova816"
        Me.popEvidencijaNova816.Id = 9
        Me.popEvidencijaNova816.Name = "popEvidencijaNova816"
        '
        'popEvidencijaNova917
        '
        Me.popEvidencijaNova917.Caption = "popEvidencijaNova917"
        Me.popEvidencijaNova917.Id = 10
        Me.popEvidencijaNova917.Name = "popEvidencijaNova917"
        '
        'popEvidencijaNova715
        '
        Me.popEvidencijaNova715.Caption = "popEvidencijaNova715"
        Me.popEvidencijaNova715.Id = 11
        Me.popEvidencijaNova715.Name = "popEvidencijaNova715"
        '
        'popEvidencijaNova81630
        '
        Me.popEvidencijaNova81630.Caption = "popEvidencijaNova81630"
        Me.popEvidencijaNova81630.Id = 12
        Me.popEvidencijaNova81630.Name = "popEvidencijaNova81630"
        '
        'popEvidencijaNova91730
        '
        Me.popEvidencijaNova91730.Caption = "popEvidencijaNova91730"
        Me.popEvidencijaNova91730.Id = 13
        Me.popEvidencijaNova91730.Name = "popEvidencijaNova91730"
        '
        'popEvidencijaIzdvojena
        '
        Me.popEvidencijaIzdvojena.Caption = "popEvidencijaIzdvojena"
        Me.popEvidencijaIzdvojena.Id = 14
        Me.popEvidencijaIzdvojena.Name = "popEvidencijaIzdvojena"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popTimeSheet, Me.popTimeSheetVrijeme, Me.popTimeSheetVrijeme917, Me.popTimeSheetVrijeme715, Me.BarButtonItem1, Me.BarButtonItem2, Me.popRekapSin, Me.popRekapAna, Me.popEvidencijaNova, Me.popEvidencijaNova816, Me.popEvidencijaNova917, Me.popEvidencijaNova715, Me.popEvidencijaNova81630, Me.popEvidencijaNova91730, Me.popEvidencijaIzdvojena})
        Me.BarManager1.MaxItemId = 15
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 612)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 612)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 612)
        '
        'cePrikaziSveZaposlene
        '
        Me.cePrikaziSveZaposlene.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cePrikaziSveZaposlene.EnterMoveNextControl = True
        Me.cePrikaziSveZaposlene.Location = New System.Drawing.Point(8, 580)
        Me.cePrikaziSveZaposlene.Name = "cePrikaziSveZaposlene"
        Me.cePrikaziSveZaposlene.Properties.Caption = "prikazi sve zaspolene"
        Me.cePrikaziSveZaposlene.Size = New System.Drawing.Size(235, 20)
        Me.cePrikaziSveZaposlene.TabIndex = 34
        '
        'PlateEvidencijaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 612)
        Me.Controls.Add(Me.cePrikaziSveZaposlene)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GCEvidencija)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCZaposleni)
        Me.Controls.Add(Me.GCOdjel)
        Me.Controls.Add(Me.gcPeriod)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.HelpButton = True
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "PlateEvidencijaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateEvidencijaForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCOdjel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVOdjel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCZaposleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVZaposleni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCEvidencija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVEvidencija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePrikaziSveZaposlene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents gcPeriod As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPeriod As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEV_GODINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEV_MJESEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEV_DIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMjesec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCOdjel As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVOdjel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_ODJEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCZaposleni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZaposleni As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCEvidencija As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVEvidencija As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents kolEV_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents kolEV_GODINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_MJESEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolMjesec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_DIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_RADNIKID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolRadnik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_VRSTARADAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolVrstaRada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_SATI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_PRIJAVIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolPrijavio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_VERIFICIRAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolVerificirao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolEV_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents kolOdjel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents popupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popTimeSheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents popTimeSheetVrijeme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popTimeSheetVrijeme917 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popTimeSheetVrijeme715 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popRekapSin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popRekapAna As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popEvidencijaNova As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popEvidencijaNova816 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popEvidencijaNova917 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popEvidencijaNova715 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popEvidencijaNova81630 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popEvidencijaNova91730 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popEvidencijaIzdvojena As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colP_ODJEL2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Otisao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cePrikaziSveZaposlene As DevExpress.XtraEditors.CheckEdit
End Class
