<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotelZurnalForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HotelZurnalForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.cboDatum = New DevExpress.XtraEditors.DateEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm_Folio = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_Folio_Gost = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Folio_Grupa = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Folio_Firma = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Folio_Agencija = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Folio_Soba = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Grupa = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_OBJEKATID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_DATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_POSS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSoba = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_KOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_CIJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_DUGUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_POTRAZUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_SOURCE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_NP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNacinPlacanja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZ_DATUM_VRIJEME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Z_FAKTURA_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_OSOBAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_GRUPAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_FIRMAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_AGENCIJAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_SOB_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POG_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_STATUSSTAVKE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAgencijaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirmaNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImePrezime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.popupServisi = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popup_RefreshZurnalA = New DevExpress.XtraBars.BarButtonItem()
        Me.popup_KnjiziA = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.print_Zurnal = New DevExpress.XtraBars.BarButtonItem()
        Me.print_Boravci = New DevExpress.XtraBars.BarButtonItem()
        Me.print_Extra = New DevExpress.XtraBars.BarButtonItem()
        Me.print_Blagajna = New DevExpress.XtraBars.BarButtonItem()
        Me.print_Maloprodaja = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.btnServisi = New DevExpress.XtraEditors.DropDownButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.popupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.cboDODatum = New DevExpress.XtraEditors.DateEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm_Folio.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupServisi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDODatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(709, 12)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        'cboDatum
        '
        Me.cboDatum.EditValue = Nothing
        Me.cboDatum.Location = New System.Drawing.Point(12, 12)
        Me.cboDatum.Name = "cboDatum"
        Me.cboDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cboDatum.Size = New System.Drawing.Size(132, 20)
        Me.cboDatum.TabIndex = 67
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm_Folio
        Me.GControl.Location = New System.Drawing.Point(12, 38)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(666, 512)
        Me.GControl.TabIndex = 68
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm_Folio
        '
        Me.cm_Folio.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Folio_Gost, Me.cm_Folio_Grupa, Me.cm_Folio_Firma, Me.cm_Folio_Agencija, Me.cm_Folio_Soba, Me.ToolStripMenuItem1, Me.cm_Grupa})
        Me.cm_Folio.Name = "cm_Folio"
        Me.cm_Folio.Size = New System.Drawing.Size(174, 142)
        '
        'cm_Folio_Gost
        '
        Me.cm_Folio_Gost.Name = "cm_Folio_Gost"
        Me.cm_Folio_Gost.Size = New System.Drawing.Size(173, 22)
        Me.cm_Folio_Gost.Text = "cm_Folio_Gost"
        '
        'cm_Folio_Grupa
        '
        Me.cm_Folio_Grupa.Name = "cm_Folio_Grupa"
        Me.cm_Folio_Grupa.Size = New System.Drawing.Size(173, 22)
        Me.cm_Folio_Grupa.Text = "cm_Folio_Grupa"
        '
        'cm_Folio_Firma
        '
        Me.cm_Folio_Firma.Name = "cm_Folio_Firma"
        Me.cm_Folio_Firma.Size = New System.Drawing.Size(173, 22)
        Me.cm_Folio_Firma.Text = "cm_Folio_Firma"
        '
        'cm_Folio_Agencija
        '
        Me.cm_Folio_Agencija.Name = "cm_Folio_Agencija"
        Me.cm_Folio_Agencija.Size = New System.Drawing.Size(173, 22)
        Me.cm_Folio_Agencija.Text = "cm_Folio_Agencija"
        '
        'cm_Folio_Soba
        '
        Me.cm_Folio_Soba.Name = "cm_Folio_Soba"
        Me.cm_Folio_Soba.Size = New System.Drawing.Size(173, 22)
        Me.cm_Folio_Soba.Text = "cm_Folio_Soba"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(170, 6)
        '
        'cm_Grupa
        '
        Me.cm_Grupa.Name = "cm_Grupa"
        Me.cm_Grupa.Size = New System.Drawing.Size(173, 22)
        Me.cm_Grupa.Text = "cm_Grupa"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colZ_ID, Me.colZ_OBJEKATID, Me.colZ_DATUM, Me.colZ_POSS_ID, Me.colSoba, Me.colSubject, Me.colZ_SIFRA, Me.colNaziv, Me.colJM, Me.colZ_KOL, Me.colZ_CIJENA, Me.colZ_TARIFA, Me.colZ_POPUSTPOS, Me.colZ_DUGUJE, Me.colZ_POTRAZUJE, Me.colZ_OPIS, Me.colZ_SOURCE, Me.colZ_SKLADISTE, Me.colZ_KNJIZENO, Me.colZ_VN, Me.colZ_NALOG, Me.colZ_DATNALOG, Me.colSource, Me.colUserName, Me.colZ_NP_ID, Me.colNacinPlacanja, Me.colZ_DATUM_VRIJEME, Me.col_Z_FAKTURA_ID, Me.col_POSS_OSOBAID, Me.col_POSS_GRUPAID, Me.col_POSS_FIRMAID, Me.col_POSS_AGENCIJAID, Me.col_POSS_SOB_ID, Me.col_POG_NAZIV, Me.col_POSS_STATUSSTAVKE, Me.colAgencijaNaziv, Me.colFirmaNaziv, Me.colStaID, Me.colImePrezime})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colZ_ID
        '
        Me.colZ_ID.Caption = "zid"
        Me.colZ_ID.FieldName = "Z_ID"
        Me.colZ_ID.Name = "colZ_ID"
        Me.colZ_ID.OptionsColumn.AllowEdit = False
        Me.colZ_ID.OptionsColumn.AllowFocus = False
        Me.colZ_ID.OptionsColumn.FixedWidth = True
        Me.colZ_ID.Width = 81
        '
        'colZ_OBJEKATID
        '
        Me.colZ_OBJEKATID.Caption = "objekat"
        Me.colZ_OBJEKATID.FieldName = "OBJEKATID"
        Me.colZ_OBJEKATID.Name = "colZ_OBJEKATID"
        Me.colZ_OBJEKATID.OptionsColumn.AllowEdit = False
        Me.colZ_OBJEKATID.OptionsColumn.AllowFocus = False
        Me.colZ_OBJEKATID.Width = 51
        '
        'colZ_DATUM
        '
        Me.colZ_DATUM.Caption = "datum"
        Me.colZ_DATUM.FieldName = "Z_DATUM"
        Me.colZ_DATUM.Name = "colZ_DATUM"
        Me.colZ_DATUM.OptionsColumn.AllowEdit = False
        Me.colZ_DATUM.OptionsColumn.AllowFocus = False
        Me.colZ_DATUM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colZ_DATUM.Visible = True
        Me.colZ_DATUM.VisibleIndex = 0
        Me.colZ_DATUM.Width = 70
        '
        'colZ_POSS_ID
        '
        Me.colZ_POSS_ID.Caption = "possid"
        Me.colZ_POSS_ID.FieldName = "Z_POSS_ID"
        Me.colZ_POSS_ID.Name = "colZ_POSS_ID"
        Me.colZ_POSS_ID.OptionsColumn.AllowEdit = False
        Me.colZ_POSS_ID.OptionsColumn.AllowFocus = False
        Me.colZ_POSS_ID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colZ_POSS_ID.Visible = True
        Me.colZ_POSS_ID.VisibleIndex = 1
        Me.colZ_POSS_ID.Width = 51
        '
        'colSoba
        '
        Me.colSoba.Caption = "soba"
        Me.colSoba.FieldName = "Soba"
        Me.colSoba.Name = "colSoba"
        Me.colSoba.OptionsColumn.AllowEdit = False
        Me.colSoba.OptionsColumn.AllowFocus = False
        Me.colSoba.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSoba.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSoba.Visible = True
        Me.colSoba.VisibleIndex = 2
        Me.colSoba.Width = 33
        '
        'colSubject
        '
        Me.colSubject.Caption = "subject"
        Me.colSubject.FieldName = "Subject"
        Me.colSubject.Name = "colSubject"
        Me.colSubject.OptionsColumn.AllowEdit = False
        Me.colSubject.OptionsColumn.AllowFocus = False
        Me.colSubject.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSubject.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSubject.Visible = True
        Me.colSubject.VisibleIndex = 3
        Me.colSubject.Width = 70
        '
        'colZ_SIFRA
        '
        Me.colZ_SIFRA.Caption = "sifra"
        Me.colZ_SIFRA.FieldName = "Z_SIFRA"
        Me.colZ_SIFRA.Name = "colZ_SIFRA"
        Me.colZ_SIFRA.OptionsColumn.AllowEdit = False
        Me.colZ_SIFRA.OptionsColumn.AllowFocus = False
        Me.colZ_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_SIFRA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colZ_SIFRA.Visible = True
        Me.colZ_SIFRA.VisibleIndex = 4
        Me.colZ_SIFRA.Width = 20
        '
        'colNaziv
        '
        Me.colNaziv.Caption = "naziv"
        Me.colNaziv.FieldName = "Naziv"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.OptionsColumn.AllowEdit = False
        Me.colNaziv.OptionsColumn.AllowFocus = False
        Me.colNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNaziv.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 5
        Me.colNaziv.Width = 70
        '
        'colJM
        '
        Me.colJM.Caption = "jm"
        Me.colJM.FieldName = "JM"
        Me.colJM.Name = "colJM"
        Me.colJM.OptionsColumn.AllowEdit = False
        Me.colJM.OptionsColumn.AllowFocus = False
        Me.colJM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colJM.Visible = True
        Me.colJM.VisibleIndex = 6
        Me.colJM.Width = 27
        '
        'colZ_KOL
        '
        Me.colZ_KOL.AppearanceHeader.Options.UseTextOptions = True
        Me.colZ_KOL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZ_KOL.Caption = "kol"
        Me.colZ_KOL.FieldName = "Z_KOL"
        Me.colZ_KOL.Name = "colZ_KOL"
        Me.colZ_KOL.OptionsColumn.AllowEdit = False
        Me.colZ_KOL.OptionsColumn.AllowFocus = False
        Me.colZ_KOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_KOL.Visible = True
        Me.colZ_KOL.VisibleIndex = 7
        Me.colZ_KOL.Width = 20
        '
        'colZ_CIJENA
        '
        Me.colZ_CIJENA.AppearanceHeader.Options.UseTextOptions = True
        Me.colZ_CIJENA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZ_CIJENA.Caption = "cijena"
        Me.colZ_CIJENA.DisplayFormat.FormatString = "n2"
        Me.colZ_CIJENA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZ_CIJENA.FieldName = "Z_CIJENA"
        Me.colZ_CIJENA.Name = "colZ_CIJENA"
        Me.colZ_CIJENA.OptionsColumn.AllowEdit = False
        Me.colZ_CIJENA.OptionsColumn.AllowFocus = False
        Me.colZ_CIJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_CIJENA.Visible = True
        Me.colZ_CIJENA.VisibleIndex = 8
        Me.colZ_CIJENA.Width = 20
        '
        'colZ_TARIFA
        '
        Me.colZ_TARIFA.Caption = "tarifa"
        Me.colZ_TARIFA.FieldName = "Z_TARIFA"
        Me.colZ_TARIFA.Name = "colZ_TARIFA"
        Me.colZ_TARIFA.OptionsColumn.AllowEdit = False
        Me.colZ_TARIFA.OptionsColumn.AllowFocus = False
        Me.colZ_TARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_TARIFA.Visible = True
        Me.colZ_TARIFA.VisibleIndex = 9
        Me.colZ_TARIFA.Width = 20
        '
        'colZ_POPUSTPOS
        '
        Me.colZ_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colZ_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZ_POPUSTPOS.Caption = "popust pos"
        Me.colZ_POPUSTPOS.FieldName = "Z_POPUSTPOS"
        Me.colZ_POPUSTPOS.Name = "colZ_POPUSTPOS"
        Me.colZ_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colZ_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colZ_POPUSTPOS.OptionsColumn.ShowInCustomizationForm = False
        Me.colZ_POPUSTPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_POPUSTPOS.Visible = True
        Me.colZ_POPUSTPOS.VisibleIndex = 10
        Me.colZ_POPUSTPOS.Width = 27
        '
        'colZ_DUGUJE
        '
        Me.colZ_DUGUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colZ_DUGUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZ_DUGUJE.Caption = "duguje"
        Me.colZ_DUGUJE.FieldName = "Z_DUGUJE"
        Me.colZ_DUGUJE.Name = "colZ_DUGUJE"
        Me.colZ_DUGUJE.OptionsColumn.AllowEdit = False
        Me.colZ_DUGUJE.OptionsColumn.AllowFocus = False
        Me.colZ_DUGUJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_DUGUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Z_DUGUJE", "{0:n2}")})
        Me.colZ_DUGUJE.Visible = True
        Me.colZ_DUGUJE.VisibleIndex = 11
        Me.colZ_DUGUJE.Width = 27
        '
        'colZ_POTRAZUJE
        '
        Me.colZ_POTRAZUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colZ_POTRAZUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colZ_POTRAZUJE.Caption = "potrazuje"
        Me.colZ_POTRAZUJE.FieldName = "Z_POTRAZUJE"
        Me.colZ_POTRAZUJE.Name = "colZ_POTRAZUJE"
        Me.colZ_POTRAZUJE.OptionsColumn.AllowEdit = False
        Me.colZ_POTRAZUJE.OptionsColumn.AllowFocus = False
        Me.colZ_POTRAZUJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_POTRAZUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Z_POTRAZUJE", "{0:n2}")})
        Me.colZ_POTRAZUJE.Visible = True
        Me.colZ_POTRAZUJE.VisibleIndex = 12
        Me.colZ_POTRAZUJE.Width = 27
        '
        'colZ_OPIS
        '
        Me.colZ_OPIS.Caption = "opis"
        Me.colZ_OPIS.FieldName = "Z_OPIS"
        Me.colZ_OPIS.Name = "colZ_OPIS"
        Me.colZ_OPIS.OptionsColumn.AllowEdit = False
        Me.colZ_OPIS.OptionsColumn.AllowFocus = False
        Me.colZ_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colZ_OPIS.Visible = True
        Me.colZ_OPIS.VisibleIndex = 13
        Me.colZ_OPIS.Width = 70
        '
        'colZ_SOURCE
        '
        Me.colZ_SOURCE.Caption = "source"
        Me.colZ_SOURCE.FieldName = "Z_SOURCE"
        Me.colZ_SOURCE.Name = "colZ_SOURCE"
        Me.colZ_SOURCE.OptionsColumn.AllowEdit = False
        Me.colZ_SOURCE.OptionsColumn.AllowFocus = False
        '
        'colZ_SKLADISTE
        '
        Me.colZ_SKLADISTE.Caption = "skladiste"
        Me.colZ_SKLADISTE.FieldName = "Z_SKLADISTE"
        Me.colZ_SKLADISTE.Name = "colZ_SKLADISTE"
        Me.colZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colZ_SKLADISTE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colZ_SKLADISTE.Visible = True
        Me.colZ_SKLADISTE.VisibleIndex = 14
        Me.colZ_SKLADISTE.Width = 20
        '
        'colZ_KNJIZENO
        '
        Me.colZ_KNJIZENO.Caption = "knjizeno"
        Me.colZ_KNJIZENO.FieldName = "Z_KNJIZENO"
        Me.colZ_KNJIZENO.Name = "colZ_KNJIZENO"
        Me.colZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colZ_KNJIZENO.OptionsColumn.AllowFocus = False
        '
        'colZ_VN
        '
        Me.colZ_VN.Caption = "vn"
        Me.colZ_VN.FieldName = "Z_VN"
        Me.colZ_VN.Name = "colZ_VN"
        Me.colZ_VN.OptionsColumn.AllowEdit = False
        Me.colZ_VN.OptionsColumn.AllowFocus = False
        Me.colZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colZ_NALOG
        '
        Me.colZ_NALOG.Caption = "nalog"
        Me.colZ_NALOG.FieldName = "Z_NALOG"
        Me.colZ_NALOG.Name = "colZ_NALOG"
        Me.colZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colZ_DATNALOG
        '
        Me.colZ_DATNALOG.Caption = "dat nalog"
        Me.colZ_DATNALOG.FieldName = "Z_DATNALOG"
        Me.colZ_DATNALOG.Name = "colZ_DATNALOG"
        Me.colZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colSource
        '
        Me.colSource.Caption = "source"
        Me.colSource.FieldName = "Source"
        Me.colSource.Name = "colSource"
        Me.colSource.OptionsColumn.AllowEdit = False
        Me.colSource.OptionsColumn.AllowFocus = False
        Me.colSource.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSource.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSource.Visible = True
        Me.colSource.VisibleIndex = 15
        Me.colSource.Width = 20
        '
        'colUserName
        '
        Me.colUserName.Caption = "operater"
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsColumn.AllowEdit = False
        Me.colUserName.OptionsColumn.AllowFocus = False
        Me.colUserName.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUserName.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 16
        Me.colUserName.Width = 68
        '
        'colZ_NP_ID
        '
        Me.colZ_NP_ID.Caption = "npid"
        Me.colZ_NP_ID.FieldName = "Z_NP_ID"
        Me.colZ_NP_ID.Name = "colZ_NP_ID"
        Me.colZ_NP_ID.OptionsColumn.AllowEdit = False
        Me.colZ_NP_ID.OptionsColumn.AllowFocus = False
        '
        'colNacinPlacanja
        '
        Me.colNacinPlacanja.Caption = "nacin placanja"
        Me.colNacinPlacanja.FieldName = "NP_NAZIV"
        Me.colNacinPlacanja.Name = "colNacinPlacanja"
        Me.colNacinPlacanja.OptionsColumn.AllowEdit = False
        Me.colNacinPlacanja.OptionsColumn.AllowFocus = False
        Me.colNacinPlacanja.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNacinPlacanja.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colNacinPlacanja.Visible = True
        Me.colNacinPlacanja.VisibleIndex = 17
        '
        'colZ_DATUM_VRIJEME
        '
        Me.colZ_DATUM_VRIJEME.Caption = "dat vrj"
        Me.colZ_DATUM_VRIJEME.FieldName = "Z_DATUM_VRIJEME"
        Me.colZ_DATUM_VRIJEME.Name = "colZ_DATUM_VRIJEME"
        Me.colZ_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colZ_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        '
        'col_Z_FAKTURA_ID
        '
        Me.col_Z_FAKTURA_ID.Caption = "fat id"
        Me.col_Z_FAKTURA_ID.FieldName = "Z_FAKTURA_ID"
        Me.col_Z_FAKTURA_ID.Name = "col_Z_FAKTURA_ID"
        Me.col_Z_FAKTURA_ID.OptionsColumn.AllowEdit = False
        Me.col_Z_FAKTURA_ID.OptionsColumn.AllowFocus = False
        Me.col_Z_FAKTURA_ID.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'col_POSS_OSOBAID
        '
        Me.col_POSS_OSOBAID.Caption = "GostID"
        Me.col_POSS_OSOBAID.FieldName = "POSS_OSOBAID"
        Me.col_POSS_OSOBAID.Name = "col_POSS_OSOBAID"
        Me.col_POSS_OSOBAID.OptionsColumn.AllowEdit = False
        Me.col_POSS_OSOBAID.OptionsColumn.AllowFocus = False
        '
        'col_POSS_GRUPAID
        '
        Me.col_POSS_GRUPAID.Caption = "GrupaID"
        Me.col_POSS_GRUPAID.FieldName = "POSS_GRUPAID"
        Me.col_POSS_GRUPAID.Name = "col_POSS_GRUPAID"
        Me.col_POSS_GRUPAID.OptionsColumn.AllowEdit = False
        Me.col_POSS_GRUPAID.OptionsColumn.AllowFocus = False
        '
        'col_POSS_FIRMAID
        '
        Me.col_POSS_FIRMAID.Caption = "FirmaID"
        Me.col_POSS_FIRMAID.FieldName = "POSS_FIRMAID"
        Me.col_POSS_FIRMAID.Name = "col_POSS_FIRMAID"
        Me.col_POSS_FIRMAID.OptionsColumn.AllowEdit = False
        Me.col_POSS_FIRMAID.OptionsColumn.AllowFocus = False
        '
        'col_POSS_AGENCIJAID
        '
        Me.col_POSS_AGENCIJAID.Caption = "AgencijaID"
        Me.col_POSS_AGENCIJAID.FieldName = "POSS_AGENCIJAID"
        Me.col_POSS_AGENCIJAID.Name = "col_POSS_AGENCIJAID"
        Me.col_POSS_AGENCIJAID.OptionsColumn.AllowEdit = False
        Me.col_POSS_AGENCIJAID.OptionsColumn.AllowFocus = False
        '
        'col_POSS_SOB_ID
        '
        Me.col_POSS_SOB_ID.Caption = "SobaID"
        Me.col_POSS_SOB_ID.FieldName = "POSS_SOB_ID"
        Me.col_POSS_SOB_ID.Name = "col_POSS_SOB_ID"
        Me.col_POSS_SOB_ID.OptionsColumn.AllowEdit = False
        Me.col_POSS_SOB_ID.OptionsColumn.AllowFocus = False
        '
        'col_POG_NAZIV
        '
        Me.col_POG_NAZIV.Caption = "grupa"
        Me.col_POG_NAZIV.FieldName = "POG_NAZIV"
        Me.col_POG_NAZIV.Name = "col_POG_NAZIV"
        Me.col_POG_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_POG_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_POG_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POG_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_POG_NAZIV.Visible = True
        Me.col_POG_NAZIV.VisibleIndex = 18
        '
        'col_POSS_STATUSSTAVKE
        '
        Me.col_POSS_STATUSSTAVKE.Caption = "status"
        Me.col_POSS_STATUSSTAVKE.FieldName = "POSS_STATUSSTAVKE"
        Me.col_POSS_STATUSSTAVKE.Name = "col_POSS_STATUSSTAVKE"
        Me.col_POSS_STATUSSTAVKE.OptionsColumn.AllowEdit = False
        Me.col_POSS_STATUSSTAVKE.OptionsColumn.AllowFocus = False
        Me.col_POSS_STATUSSTAVKE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_POSS_STATUSSTAVKE.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.col_POSS_STATUSSTAVKE.Visible = True
        Me.col_POSS_STATUSSTAVKE.VisibleIndex = 19
        '
        'colAgencijaNaziv
        '
        Me.colAgencijaNaziv.Caption = "agencija naziv"
        Me.colAgencijaNaziv.FieldName = "AgencijaNaziv"
        Me.colAgencijaNaziv.Name = "colAgencijaNaziv"
        Me.colAgencijaNaziv.OptionsColumn.AllowEdit = False
        Me.colAgencijaNaziv.OptionsColumn.AllowFocus = False
        Me.colAgencijaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colAgencijaNaziv.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colFirmaNaziv
        '
        Me.colFirmaNaziv.Caption = "firma naziv"
        Me.colFirmaNaziv.FieldName = "FirmaNaziv"
        Me.colFirmaNaziv.Name = "colFirmaNaziv"
        Me.colFirmaNaziv.OptionsColumn.AllowEdit = False
        Me.colFirmaNaziv.OptionsColumn.AllowFocus = False
        Me.colFirmaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colFirmaNaziv.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colStaID
        '
        Me.colStaID.Caption = "StaID"
        Me.colStaID.FieldName = "Z_RMS_ID"
        Me.colStaID.Name = "colStaID"
        Me.colStaID.OptionsColumn.AllowEdit = False
        Me.colStaID.OptionsColumn.AllowFocus = False
        '
        'colImePrezime
        '
        Me.colImePrezime.Caption = "ime prezime"
        Me.colImePrezime.FieldName = "POSS_OSOBAIME"
        Me.colImePrezime.Name = "colImePrezime"
        Me.colImePrezime.OptionsColumn.AllowEdit = False
        Me.colImePrezime.OptionsColumn.AllowFocus = False
        Me.colImePrezime.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colImePrezime.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(684, 517)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 111
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(684, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 109
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(684, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 108
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(748, 82)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 6
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(24, 18)
        Me.cboOpcije.TabIndex = 112
        '
        'popupServisi
        '
        Me.popupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popup_RefreshZurnalA), New DevExpress.XtraBars.LinkPersistInfo(Me.popup_KnjiziA)})
        Me.popupServisi.Manager = Me.BarManager1
        Me.popupServisi.Name = "popupServisi"
        '
        'popup_RefreshZurnalA
        '
        Me.popup_RefreshZurnalA.Caption = "popup_RefreshZurnalA"
        Me.popup_RefreshZurnalA.Id = 0
        Me.popup_RefreshZurnalA.ImageOptions.Image = CType(resources.GetObject("popup_RefreshZurnalA.ImageOptions.Image"), System.Drawing.Image)
        Me.popup_RefreshZurnalA.Name = "popup_RefreshZurnalA"
        '
        'popup_KnjiziA
        '
        Me.popup_KnjiziA.Caption = "popup_Knjizi"
        Me.popup_KnjiziA.Id = 1
        Me.popup_KnjiziA.ImageOptions.Image = CType(resources.GetObject("popup_KnjiziA.ImageOptions.Image"), System.Drawing.Image)
        Me.popup_KnjiziA.Name = "popup_KnjiziA"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popup_RefreshZurnalA, Me.popup_KnjiziA, Me.print_Zurnal, Me.print_Boravci, Me.print_Extra, Me.print_Blagajna, Me.print_Maloprodaja})
        Me.BarManager1.MaxItemId = 7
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 561)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 561)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 561)
        '
        'print_Zurnal
        '
        Me.print_Zurnal.Caption = "print_Zurnal"
        Me.print_Zurnal.Id = 2
        Me.print_Zurnal.ImageOptions.Image = CType(resources.GetObject("print_Zurnal.ImageOptions.Image"), System.Drawing.Image)
        Me.print_Zurnal.Name = "print_Zurnal"
        '
        'print_Boravci
        '
        Me.print_Boravci.Caption = "print_Boravci"
        Me.print_Boravci.Id = 3
        Me.print_Boravci.Name = "print_Boravci"
        '
        'print_Extra
        '
        Me.print_Extra.Caption = "print_Extra"
        Me.print_Extra.Id = 4
        Me.print_Extra.Name = "print_Extra"
        '
        'print_Blagajna
        '
        Me.print_Blagajna.Caption = "print_Blagajna"
        Me.print_Blagajna.Id = 5
        Me.print_Blagajna.Name = "print_Blagajna"
        '
        'print_Maloprodaja
        '
        Me.print_Maloprodaja.Caption = "print_Maloprodaja"
        Me.print_Maloprodaja.Id = 6
        Me.print_Maloprodaja.Name = "print_Maloprodaja"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kategorije soba"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kategorije soba"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kategorije soba"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Kategorije soba"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kategorije soba"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.popupServisi
        Me.btnServisi.Location = New System.Drawing.Point(684, 326)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(96, 32)
        Me.btnServisi.TabIndex = 118
        Me.btnServisi.Text = "btnServisi"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(685, 364)
        Me.btnNovi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(95, 32)
        Me.btnNovi.TabIndex = 119
        Me.btnNovi.Text = "Novi"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DropDownControl = Me.popupPrint
        Me.btnPrint.Location = New System.Drawing.Point(685, 477)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 32)
        Me.btnPrint.TabIndex = 124
        Me.btnPrint.Text = "btnPrint"
        '
        'popupPrint
        '
        Me.popupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.print_Zurnal, True), New DevExpress.XtraBars.LinkPersistInfo(Me.print_Boravci, True), New DevExpress.XtraBars.LinkPersistInfo(Me.print_Maloprodaja), New DevExpress.XtraBars.LinkPersistInfo(Me.print_Extra), New DevExpress.XtraBars.LinkPersistInfo(Me.print_Blagajna)})
        Me.popupPrint.Manager = Me.BarManager1
        Me.popupPrint.Name = "popupPrint"
        '
        'cboDODatum
        '
        Me.cboDODatum.EditValue = Nothing
        Me.cboDODatum.Location = New System.Drawing.Point(150, 12)
        Me.cboDODatum.Name = "cboDODatum"
        Me.cboDODatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDODatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cboDODatum.Size = New System.Drawing.Size(132, 20)
        Me.cboDODatum.TabIndex = 137
        '
        'HotelZurnalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.cboDODatum)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.cboDatum)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "HotelZurnalForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HotelZurnalForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm_Folio.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupServisi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDODatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDODatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cboDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_OBJEKATID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_POSS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_KOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_CIJENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_DUGUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colZ_POTRAZUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_SOURCE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSoba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents popupServisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popup_RefreshZurnalA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colZ_NP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNacinPlacanja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZ_DATUM_VRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents popup_KnjiziA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents popupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents print_Zurnal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents print_Boravci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents print_Maloprodaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents print_Extra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents print_Blagajna As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents col_Z_FAKTURA_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_OSOBAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_GRUPAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_FIRMAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_AGENCIJAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_SOB_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_Folio As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_Folio_Gost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Folio_Grupa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Folio_Firma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Folio_Agencija As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Folio_Soba As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents col_POG_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_STATUSSTAVKE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAgencijaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirmaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImePrezime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_Grupa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboDODatum As DevExpress.XtraEditors.DateEdit
End Class
