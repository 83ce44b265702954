<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GKZatvaranjePoGrupama
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.DropDownButton()
        Me.popupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popupPrint_CSV = New DevExpress.XtraBars.BarButtonItem()
        Me.popupPrint_Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_JMB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ULICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_GRADID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colG_GRADIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_ZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DIREKTOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_KONTAKTOSOBA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_PORESKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_TIPPARTNERA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colK_KANTON = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCVremenskiOkvir = New DevExpress.XtraEditors.GroupControl()
        Me.rgSortAnalize = New DevExpress.XtraEditors.RadioGroup()
        Me.lblDana4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDo4 = New DevExpress.XtraEditors.TextEdit()
        Me.lblDo4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOd4 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOd4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDana3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDo3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblDo3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOd3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOd3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDana2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDo2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblDo2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOd2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOd2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDana1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDo1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblDo1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOd1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblOd1 = New DevExpress.XtraEditors.LabelControl()
        Me.rgDodatniFilterDatuma = New DevExpress.XtraEditors.RadioGroup()
        Me.chkPrikaziNeaktivne = New DevExpress.XtraEditors.CheckEdit()
        Me.ceSamoHronoloski = New DevExpress.XtraEditors.CheckEdit()
        Me.GCPeriod = New DevExpress.XtraEditors.GroupControl()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
        Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
        Me.GCObrJed = New DevExpress.XtraGrid.GridControl()
        Me.gViewObrJed = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOJ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOJ_PLUKASE = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVremenskiOkvir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVremenskiOkvir.SuspendLayout()
        CType(Me.rgSortAnalize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOd4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOd3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOd2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOd1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgDodatniFilterDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrikaziNeaktivne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoHronoloski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPeriod.SuspendLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gViewObrJed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 454)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(117, 32)
        Me.btnIzlaz.TabIndex = 103
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.DropDownControl = Me.popupPrint
        Me.btnPrintaj.Location = New System.Drawing.Point(589, 454)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(117, 32)
        Me.btnPrintaj.TabIndex = 106
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'popupPrint
        '
        Me.popupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popupPrint_CSV), New DevExpress.XtraBars.LinkPersistInfo(Me.popupPrint_Excel)})
        Me.popupPrint.Manager = Me.BarManager1
        Me.popupPrint.Name = "popupPrint"
        '
        'popupPrint_CSV
        '
        Me.popupPrint_CSV.Caption = "popupPrint_CSV"
        Me.popupPrint_CSV.Id = 0
        Me.popupPrint_CSV.Name = "popupPrint_CSV"
        '
        'popupPrint_Excel
        '
        Me.popupPrint_Excel.Caption = "popupPrint_Excel"
        Me.popupPrint_Excel.Id = 1
        Me.popupPrint_Excel.Name = "popupPrint_Excel"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.popupPrint_CSV, Me.popupPrint_Excel})
        Me.BarManager1.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(718, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 498)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(718, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 498)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(718, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 498)
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(26, 295)
        Me.GCC.MainView = Me.GView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(389, 133)
        Me.GCC.TabIndex = 111
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        Me.GCC.Visible = False
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_SIFRA, Me.colP_JMB, Me.colP_NAZIV, Me.colP_TIPNAZIV, Me.colP_ULICA, Me.colP_GRADID, Me.colG_GRADIME, Me.colP_ZIP, Me.colP_DIREKTOR, Me.colP_KONTAKTOSOBA, Me.colP_OBRJED, Me.colP_PORESKI, Me.colP_TIPPARTNERA, Me.colK_KANTON, Me.colOJ_NAZIV22})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GCC
        Me.GView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_TIP", Nothing, "", 0), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_GRADID", Nothing, "", 0)})
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GView.OptionsFilter.UseNewCustomFilterDialog = True
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_SIFRA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 0
        '
        'colP_JMB
        '
        Me.colP_JMB.FieldName = "P_JIB"
        Me.colP_JMB.Name = "colP_JMB"
        Me.colP_JMB.OptionsColumn.AllowEdit = False
        Me.colP_JMB.OptionsColumn.AllowFocus = False
        Me.colP_JMB.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        Me.colP_NAZIV.Width = 150
        '
        'colP_TIPNAZIV
        '
        Me.colP_TIPNAZIV.FieldName = "P_TIPNAZIV"
        Me.colP_TIPNAZIV.Name = "colP_TIPNAZIV"
        Me.colP_TIPNAZIV.OptionsColumn.AllowEdit = False
        Me.colP_TIPNAZIV.OptionsColumn.AllowFocus = False
        Me.colP_TIPNAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_ULICA
        '
        Me.colP_ULICA.FieldName = "P_ULICA"
        Me.colP_ULICA.Name = "colP_ULICA"
        Me.colP_ULICA.OptionsColumn.AllowEdit = False
        Me.colP_ULICA.OptionsColumn.AllowFocus = False
        Me.colP_ULICA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_GRADID
        '
        Me.colP_GRADID.FieldName = "P_GRADID"
        Me.colP_GRADID.Name = "colP_GRADID"
        Me.colP_GRADID.OptionsColumn.AllowEdit = False
        Me.colP_GRADID.OptionsColumn.AllowFocus = False
        Me.colP_GRADID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colG_GRADIME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colG_GRADIME.Visible = True
        Me.colG_GRADIME.VisibleIndex = 2
        '
        'colP_ZIP
        '
        Me.colP_ZIP.FieldName = "P_ZIP"
        Me.colP_ZIP.Name = "colP_ZIP"
        Me.colP_ZIP.OptionsColumn.AllowEdit = False
        Me.colP_ZIP.OptionsColumn.AllowFocus = False
        Me.colP_ZIP.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_DIREKTOR
        '
        Me.colP_DIREKTOR.FieldName = "P_DIREKTOR"
        Me.colP_DIREKTOR.Name = "colP_DIREKTOR"
        Me.colP_DIREKTOR.OptionsColumn.AllowEdit = False
        Me.colP_DIREKTOR.OptionsColumn.AllowFocus = False
        Me.colP_DIREKTOR.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_KONTAKTOSOBA
        '
        Me.colP_KONTAKTOSOBA.FieldName = "P_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.Name = "colP_KONTAKTOSOBA"
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowEdit = False
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowFocus = False
        Me.colP_KONTAKTOSOBA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_OBRJED
        '
        Me.colP_OBRJED.FieldName = "P_OBRJED"
        Me.colP_OBRJED.Name = "colP_OBRJED"
        Me.colP_OBRJED.OptionsColumn.AllowEdit = False
        Me.colP_OBRJED.OptionsColumn.AllowFocus = False
        Me.colP_OBRJED.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_OBRJED.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colP_PORESKI
        '
        Me.colP_PORESKI.FieldName = "P_PIB_LK"
        Me.colP_PORESKI.Name = "colP_PORESKI"
        Me.colP_PORESKI.OptionsColumn.AllowEdit = False
        Me.colP_PORESKI.OptionsColumn.AllowFocus = False
        Me.colP_PORESKI.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colP_TIPPARTNERA
        '
        Me.colP_TIPPARTNERA.FieldName = "P_TIPPARTNERA"
        Me.colP_TIPPARTNERA.Name = "colP_TIPPARTNERA"
        Me.colP_TIPPARTNERA.OptionsColumn.AllowEdit = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowFocus = False
        Me.colP_TIPPARTNERA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colP_TIPPARTNERA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_TIPPARTNERA.Visible = True
        Me.colP_TIPPARTNERA.VisibleIndex = 4
        '
        'colK_KANTON
        '
        Me.colK_KANTON.FieldName = "K_KANTON"
        Me.colK_KANTON.Name = "colK_KANTON"
        Me.colK_KANTON.OptionsColumn.AllowEdit = False
        Me.colK_KANTON.OptionsColumn.AllowFocus = False
        Me.colK_KANTON.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colK_KANTON.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colK_KANTON.Visible = True
        Me.colK_KANTON.VisibleIndex = 3
        Me.colK_KANTON.Width = 110
        '
        'colOJ_NAZIV22
        '
        Me.colOJ_NAZIV22.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV22.Name = "colOJ_NAZIV22"
        Me.colOJ_NAZIV22.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV22.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV22.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colOJ_NAZIV22.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colOJ_NAZIV22.Visible = True
        Me.colOJ_NAZIV22.VisibleIndex = 5
        '
        'GCVremenskiOkvir
        '
        Me.GCVremenskiOkvir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCVremenskiOkvir.Controls.Add(Me.rgSortAnalize)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDana4)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtDo4)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDo4)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtOd4)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblOd4)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDana3)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtDo3)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDo3)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtOd3)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblOd3)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDana2)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtDo2)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDo2)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtOd2)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblOd2)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDana1)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtDo1)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblDo1)
        Me.GCVremenskiOkvir.Controls.Add(Me.txtOd1)
        Me.GCVremenskiOkvir.Controls.Add(Me.lblOd1)
        Me.GCVremenskiOkvir.Location = New System.Drawing.Point(421, 178)
        Me.GCVremenskiOkvir.Name = "GCVremenskiOkvir"
        Me.GCVremenskiOkvir.Size = New System.Drawing.Size(285, 173)
        Me.GCVremenskiOkvir.TabIndex = 115
        Me.GCVremenskiOkvir.Text = "GCVremenskiOkvir"
        '
        'rgSortAnalize
        '
        Me.rgSortAnalize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgSortAnalize.EditValue = CType(2, Byte)
        Me.rgSortAnalize.EnterMoveNextControl = True
        Me.rgSortAnalize.Location = New System.Drawing.Point(5, 140)
        Me.rgSortAnalize.Name = "rgSortAnalize"
        Me.rgSortAnalize.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSortAnalize.Properties.Appearance.Options.UseBackColor = True
        Me.rgSortAnalize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgSortAnalize.Properties.Columns = 3
        Me.rgSortAnalize.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "po iznosu"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "po sifri"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "po nazivu")})
        Me.rgSortAnalize.Size = New System.Drawing.Size(278, 31)
        Me.rgSortAnalize.TabIndex = 20
        Me.rgSortAnalize.Visible = False
        '
        'lblDana4
        '
        Me.lblDana4.Location = New System.Drawing.Point(193, 117)
        Me.lblDana4.Name = "lblDana4"
        Me.lblDana4.Size = New System.Drawing.Size(26, 13)
        Me.lblDana4.TabIndex = 19
        Me.lblDana4.Text = "dAnA"
        '
        'txtDo4
        '
        Me.txtDo4.EditValue = "120"
        Me.txtDo4.EnterMoveNextControl = True
        Me.txtDo4.Location = New System.Drawing.Point(133, 114)
        Me.txtDo4.Name = "txtDo4"
        Me.txtDo4.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDo4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDo4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDo4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDo4.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDo4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo4.Properties.EditFormat.FormatString = "n0"
        Me.txtDo4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo4.Properties.Mask.EditMask = "n0"
        Me.txtDo4.Size = New System.Drawing.Size(42, 20)
        Me.txtDo4.TabIndex = 18
        '
        'lblDo4
        '
        Me.lblDo4.Location = New System.Drawing.Point(113, 117)
        Me.lblDo4.Name = "lblDo4"
        Me.lblDo4.Size = New System.Drawing.Size(14, 13)
        Me.lblDo4.TabIndex = 17
        Me.lblDo4.Text = "dO"
        '
        'txtOd4
        '
        Me.txtOd4.EditValue = "91"
        Me.txtOd4.EnterMoveNextControl = True
        Me.txtOd4.Location = New System.Drawing.Point(43, 114)
        Me.txtOd4.Name = "txtOd4"
        Me.txtOd4.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOd4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtOd4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOd4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOd4.Properties.DisplayFormat.FormatString = "n0"
        Me.txtOd4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd4.Properties.EditFormat.FormatString = "n0"
        Me.txtOd4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd4.Properties.Mask.EditMask = "n0"
        Me.txtOd4.Size = New System.Drawing.Size(42, 20)
        Me.txtOd4.TabIndex = 16
        '
        'lblOd4
        '
        Me.lblOd4.Location = New System.Drawing.Point(24, 117)
        Me.lblOd4.Name = "lblOd4"
        Me.lblOd4.Size = New System.Drawing.Size(13, 13)
        Me.lblOd4.TabIndex = 15
        Me.lblOd4.Text = "oD"
        '
        'lblDana3
        '
        Me.lblDana3.Location = New System.Drawing.Point(193, 91)
        Me.lblDana3.Name = "lblDana3"
        Me.lblDana3.Size = New System.Drawing.Size(26, 13)
        Me.lblDana3.TabIndex = 14
        Me.lblDana3.Text = "dAnA"
        '
        'txtDo3
        '
        Me.txtDo3.EditValue = "90"
        Me.txtDo3.EnterMoveNextControl = True
        Me.txtDo3.Location = New System.Drawing.Point(133, 88)
        Me.txtDo3.Name = "txtDo3"
        Me.txtDo3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDo3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDo3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDo3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDo3.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDo3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo3.Properties.EditFormat.FormatString = "n0"
        Me.txtDo3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo3.Properties.Mask.EditMask = "n0"
        Me.txtDo3.Size = New System.Drawing.Size(42, 20)
        Me.txtDo3.TabIndex = 13
        '
        'lblDo3
        '
        Me.lblDo3.Location = New System.Drawing.Point(113, 91)
        Me.lblDo3.Name = "lblDo3"
        Me.lblDo3.Size = New System.Drawing.Size(14, 13)
        Me.lblDo3.TabIndex = 12
        Me.lblDo3.Text = "dO"
        '
        'txtOd3
        '
        Me.txtOd3.EditValue = "61"
        Me.txtOd3.EnterMoveNextControl = True
        Me.txtOd3.Location = New System.Drawing.Point(43, 88)
        Me.txtOd3.Name = "txtOd3"
        Me.txtOd3.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOd3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtOd3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOd3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOd3.Properties.DisplayFormat.FormatString = "n0"
        Me.txtOd3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd3.Properties.EditFormat.FormatString = "n0"
        Me.txtOd3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd3.Properties.Mask.EditMask = "n0"
        Me.txtOd3.Size = New System.Drawing.Size(42, 20)
        Me.txtOd3.TabIndex = 11
        '
        'lblOd3
        '
        Me.lblOd3.Location = New System.Drawing.Point(24, 91)
        Me.lblOd3.Name = "lblOd3"
        Me.lblOd3.Size = New System.Drawing.Size(13, 13)
        Me.lblOd3.TabIndex = 10
        Me.lblOd3.Text = "oD"
        '
        'lblDana2
        '
        Me.lblDana2.Location = New System.Drawing.Point(193, 65)
        Me.lblDana2.Name = "lblDana2"
        Me.lblDana2.Size = New System.Drawing.Size(26, 13)
        Me.lblDana2.TabIndex = 9
        Me.lblDana2.Text = "dAnA"
        '
        'txtDo2
        '
        Me.txtDo2.EditValue = "60"
        Me.txtDo2.EnterMoveNextControl = True
        Me.txtDo2.Location = New System.Drawing.Point(133, 62)
        Me.txtDo2.Name = "txtDo2"
        Me.txtDo2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDo2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDo2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDo2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDo2.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDo2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo2.Properties.EditFormat.FormatString = "n0"
        Me.txtDo2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo2.Properties.Mask.EditMask = "n0"
        Me.txtDo2.Size = New System.Drawing.Size(42, 20)
        Me.txtDo2.TabIndex = 8
        '
        'lblDo2
        '
        Me.lblDo2.Location = New System.Drawing.Point(113, 65)
        Me.lblDo2.Name = "lblDo2"
        Me.lblDo2.Size = New System.Drawing.Size(14, 13)
        Me.lblDo2.TabIndex = 7
        Me.lblDo2.Text = "dO"
        '
        'txtOd2
        '
        Me.txtOd2.EditValue = "31"
        Me.txtOd2.EnterMoveNextControl = True
        Me.txtOd2.Location = New System.Drawing.Point(43, 62)
        Me.txtOd2.Name = "txtOd2"
        Me.txtOd2.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOd2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtOd2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOd2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOd2.Properties.DisplayFormat.FormatString = "n0"
        Me.txtOd2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd2.Properties.EditFormat.FormatString = "n0"
        Me.txtOd2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd2.Properties.Mask.EditMask = "n0"
        Me.txtOd2.Size = New System.Drawing.Size(42, 20)
        Me.txtOd2.TabIndex = 6
        '
        'lblOd2
        '
        Me.lblOd2.Location = New System.Drawing.Point(24, 65)
        Me.lblOd2.Name = "lblOd2"
        Me.lblOd2.Size = New System.Drawing.Size(13, 13)
        Me.lblOd2.TabIndex = 5
        Me.lblOd2.Text = "oD"
        '
        'lblDana1
        '
        Me.lblDana1.Location = New System.Drawing.Point(193, 39)
        Me.lblDana1.Name = "lblDana1"
        Me.lblDana1.Size = New System.Drawing.Size(26, 13)
        Me.lblDana1.TabIndex = 4
        Me.lblDana1.Text = "dAnA"
        '
        'txtDo1
        '
        Me.txtDo1.EditValue = "30"
        Me.txtDo1.EnterMoveNextControl = True
        Me.txtDo1.Location = New System.Drawing.Point(133, 36)
        Me.txtDo1.Name = "txtDo1"
        Me.txtDo1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDo1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDo1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDo1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDo1.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDo1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo1.Properties.EditFormat.FormatString = "n0"
        Me.txtDo1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDo1.Properties.Mask.EditMask = "n0"
        Me.txtDo1.Size = New System.Drawing.Size(42, 20)
        Me.txtDo1.TabIndex = 3
        '
        'lblDo1
        '
        Me.lblDo1.Location = New System.Drawing.Point(113, 39)
        Me.lblDo1.Name = "lblDo1"
        Me.lblDo1.Size = New System.Drawing.Size(14, 13)
        Me.lblDo1.TabIndex = 2
        Me.lblDo1.Text = "dO"
        '
        'txtOd1
        '
        Me.txtOd1.EditValue = "0"
        Me.txtOd1.EnterMoveNextControl = True
        Me.txtOd1.Location = New System.Drawing.Point(43, 36)
        Me.txtOd1.Name = "txtOd1"
        Me.txtOd1.Properties.Appearance.Options.UseTextOptions = True
        Me.txtOd1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtOd1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOd1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOd1.Properties.DisplayFormat.FormatString = "n0"
        Me.txtOd1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd1.Properties.EditFormat.FormatString = "n0"
        Me.txtOd1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtOd1.Properties.Mask.EditMask = "n0"
        Me.txtOd1.Size = New System.Drawing.Size(42, 20)
        Me.txtOd1.TabIndex = 1
        '
        'lblOd1
        '
        Me.lblOd1.Location = New System.Drawing.Point(24, 39)
        Me.lblOd1.Name = "lblOd1"
        Me.lblOd1.Size = New System.Drawing.Size(13, 13)
        Me.lblOd1.TabIndex = 0
        Me.lblOd1.Text = "oD"
        '
        'rgDodatniFilterDatuma
        '
        Me.rgDodatniFilterDatuma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgDodatniFilterDatuma.EditValue = CType(0, Byte)
        Me.rgDodatniFilterDatuma.EnterMoveNextControl = True
        Me.rgDodatniFilterDatuma.Location = New System.Drawing.Point(421, 357)
        Me.rgDodatniFilterDatuma.Name = "rgDodatniFilterDatuma"
        Me.rgDodatniFilterDatuma.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgDodatniFilterDatuma.Properties.Appearance.Options.UseBackColor = True
        Me.rgDodatniFilterDatuma.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgDodatniFilterDatuma.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "svi racunI"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "samo racunI kojima je Dpo u"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "samO racuNi kojima je datum U")})
        Me.rgDodatniFilterDatuma.Size = New System.Drawing.Size(285, 77)
        Me.rgDodatniFilterDatuma.TabIndex = 116
        Me.rgDodatniFilterDatuma.Visible = False
        '
        'chkPrikaziNeaktivne
        '
        Me.chkPrikaziNeaktivne.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPrikaziNeaktivne.EnterMoveNextControl = True
        Me.chkPrikaziNeaktivne.Location = New System.Drawing.Point(269, 460)
        Me.chkPrikaziNeaktivne.Name = "chkPrikaziNeaktivne"
        Me.chkPrikaziNeaktivne.Properties.Caption = "chkPrikaziNeaktivne"
        Me.chkPrikaziNeaktivne.Size = New System.Drawing.Size(142, 20)
        Me.chkPrikaziNeaktivne.TabIndex = 121
        Me.chkPrikaziNeaktivne.Visible = False
        '
        'ceSamoHronoloski
        '
        Me.ceSamoHronoloski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceSamoHronoloski.EnterMoveNextControl = True
        Me.ceSamoHronoloski.Location = New System.Drawing.Point(426, 429)
        Me.ceSamoHronoloski.Name = "ceSamoHronoloski"
        Me.ceSamoHronoloski.Properties.Caption = "ceSamoHronoloski"
        Me.ceSamoHronoloski.Size = New System.Drawing.Size(221, 20)
        Me.ceSamoHronoloski.TabIndex = 122
        '
        'GCPeriod
        '
        Me.GCPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPeriod.Controls.Add(Me.cboPeriodi)
        Me.GCPeriod.Controls.Add(Me.deOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblOdDatuma)
        Me.GCPeriod.Controls.Add(Me.lblDoDatuma)
        Me.GCPeriod.Controls.Add(Me.deDodatuma)
        Me.GCPeriod.Location = New System.Drawing.Point(421, 12)
        Me.GCPeriod.Name = "GCPeriod"
        Me.GCPeriod.Size = New System.Drawing.Size(285, 101)
        Me.GCPeriod.TabIndex = 127
        Me.GCPeriod.TabStop = True
        Me.GCPeriod.Text = "GCPeriod"
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(200, 35)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 4
        Me.cboPeriodi.TabStop = False
        '
        'deOdDatuma
        '
        Me.deOdDatuma.EditValue = Nothing
        Me.deOdDatuma.EnterMoveNextControl = True
        Me.deOdDatuma.Location = New System.Drawing.Point(76, 35)
        Me.deOdDatuma.Name = "deOdDatuma"
        Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatuma.Properties.Mask.EditMask = ""
        Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 23, 0)
        Me.deOdDatuma.Size = New System.Drawing.Size(114, 20)
        Me.deOdDatuma.TabIndex = 1
        '
        'lblOdDatuma
        '
        Me.lblOdDatuma.Location = New System.Drawing.Point(16, 38)
        Me.lblOdDatuma.Name = "lblOdDatuma"
        Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
        Me.lblOdDatuma.TabIndex = 0
        Me.lblOdDatuma.Text = "Od Datuma"
        '
        'lblDoDatuma
        '
        Me.lblDoDatuma.Location = New System.Drawing.Point(16, 64)
        Me.lblDoDatuma.Name = "lblDoDatuma"
        Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
        Me.lblDoDatuma.TabIndex = 2
        Me.lblDoDatuma.Text = "Do Datuma"
        '
        'deDodatuma
        '
        Me.deDodatuma.EditValue = Nothing
        Me.deDodatuma.EnterMoveNextControl = True
        Me.deDodatuma.Location = New System.Drawing.Point(75, 61)
        Me.deDodatuma.Name = "deDodatuma"
        Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDodatuma.Properties.Mask.EditMask = ""
        Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 34, 0)
        Me.deDodatuma.Size = New System.Drawing.Size(114, 20)
        Me.deDodatuma.TabIndex = 3
        '
        'GCObrJed
        '
        Me.GCObrJed.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCObrJed.Location = New System.Drawing.Point(12, 12)
        Me.GCObrJed.MainView = Me.gViewObrJed
        Me.GCObrJed.Name = "GCObrJed"
        Me.GCObrJed.Size = New System.Drawing.Size(388, 436)
        Me.GCObrJed.TabIndex = 132
        Me.GCObrJed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gViewObrJed})
        '
        'gViewObrJed
        '
        Me.gViewObrJed.Appearance.SelectedRow.BackColor = System.Drawing.Color.White
        Me.gViewObrJed.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.White
        Me.gViewObrJed.Appearance.SelectedRow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gViewObrJed.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gViewObrJed.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gViewObrJed.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOJ_ID, Me.colOJ_NAZIV, Me.colOJ_PLUKASE})
        Me.gViewObrJed.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.gViewObrJed.GridControl = Me.GCObrJed
        Me.gViewObrJed.Name = "gViewObrJed"
        Me.gViewObrJed.OptionsBehavior.Editable = False
        Me.gViewObrJed.OptionsBehavior.FocusLeaveOnTab = True
        Me.gViewObrJed.OptionsCustomization.AllowGroup = False
        Me.gViewObrJed.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.gViewObrJed.OptionsMenu.EnableGroupPanelMenu = False
        Me.gViewObrJed.OptionsNavigation.UseTabKey = False
        Me.gViewObrJed.OptionsSelection.CheckBoxSelectorColumnWidth = 35
        Me.gViewObrJed.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gViewObrJed.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gViewObrJed.OptionsSelection.InvertSelection = True
        Me.gViewObrJed.OptionsSelection.MultiSelect = True
        Me.gViewObrJed.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gViewObrJed.OptionsView.ShowAutoFilterRow = True
        Me.gViewObrJed.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gViewObrJed.OptionsView.ShowGroupPanel = False
        Me.gViewObrJed.OptionsView.ShowIndicator = False
        Me.gViewObrJed.OptionsView.ShowViewCaption = True
        '
        'colOJ_ID
        '
        Me.colOJ_ID.FieldName = "OJ_ID"
        Me.colOJ_ID.Name = "colOJ_ID"
        Me.colOJ_ID.OptionsColumn.AllowEdit = False
        Me.colOJ_ID.OptionsColumn.AllowFocus = False
        Me.colOJ_ID.OptionsColumn.FixedWidth = True
        '
        'colOJ_NAZIV
        '
        Me.colOJ_NAZIV.FieldName = "OJ_NAZIV"
        Me.colOJ_NAZIV.Name = "colOJ_NAZIV"
        Me.colOJ_NAZIV.OptionsColumn.AllowEdit = False
        Me.colOJ_NAZIV.OptionsColumn.AllowFocus = False
        Me.colOJ_NAZIV.OptionsColumn.FixedWidth = True
        Me.colOJ_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOJ_NAZIV.Visible = True
        Me.colOJ_NAZIV.VisibleIndex = 1
        Me.colOJ_NAZIV.Width = 340
        '
        'colOJ_PLUKASE
        '
        Me.colOJ_PLUKASE.FieldName = "OJ_PLUKASE"
        Me.colOJ_PLUKASE.Name = "colOJ_PLUKASE"
        Me.colOJ_PLUKASE.OptionsColumn.AllowEdit = False
        Me.colOJ_PLUKASE.OptionsColumn.AllowFocus = False
        Me.colOJ_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'GKZatvaranjePoGrupama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(718, 498)
        Me.Controls.Add(Me.GCObrJed)
        Me.Controls.Add(Me.GCPeriod)
        Me.Controls.Add(Me.ceSamoHronoloski)
        Me.Controls.Add(Me.chkPrikaziNeaktivne)
        Me.Controls.Add(Me.rgDodatniFilterDatuma)
        Me.Controls.Add(Me.GCVremenskiOkvir)
        Me.Controls.Add(Me.GCC)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKZatvaranjePoGrupama"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKZatvaranjePoGrupama"
        CType(Me.popupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVremenskiOkvir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVremenskiOkvir.ResumeLayout(False)
        Me.GCVremenskiOkvir.PerformLayout()
        CType(Me.rgSortAnalize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOd4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOd3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOd2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOd1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgDodatniFilterDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrikaziNeaktivne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoHronoloski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPeriod.ResumeLayout(False)
        Me.GCPeriod.PerformLayout()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gViewObrJed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents popupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_JMB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_ULICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_GRADID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_ZIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_DIREKTOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_KONTAKTOSOBA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_PORESKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_KANTON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_NAZIV22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCVremenskiOkvir As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDana4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDo4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDo4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOd4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOd4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDana3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDo3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDo3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOd3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOd3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDana2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDo2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOd2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOd2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDana1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDo1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOd1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOd1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgDodatniFilterDatuma As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkPrikaziNeaktivne As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceSamoHronoloski As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents popupPrint_CSV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupPrint_Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GCPeriod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rgSortAnalize As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCObrJed As DevExpress.XtraGrid.GridControl
    Friend WithEvents gViewObrJed As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOJ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOJ_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
End Class
