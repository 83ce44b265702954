<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PopustiForm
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PopustiForm))
    Me.GControl = New DevExpress.XtraGrid.GridControl()
    Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colSklad = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDOK = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDatDok = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colSifra = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colMPV = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPopT_KM = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPopT_POS = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPopRacunica = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPopOpis = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colKorisnik = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDatum_Vrijeme = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.btnOsvjezi = New System.Windows.Forms.Button()
    Me.deOdDatuma = New DevExpress.XtraEditors.DateEdit()
    Me.lblOdDatuma = New DevExpress.XtraEditors.LabelControl()
    Me.lblDoDatuma = New DevExpress.XtraEditors.LabelControl()
    Me.deDodatuma = New DevExpress.XtraEditors.DateEdit()
    Me.btnExportCSV = New DevExpress.XtraEditors.SimpleButton()
    Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
    Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
    Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
    Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
    Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
    CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'GControl
    '
    Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    '
    '
    '
    Me.GControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    Me.GControl.Location = New System.Drawing.Point(11, 93)
    Me.GControl.MainView = Me.GView
    Me.GControl.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    Me.GControl.Name = "GControl"
    Me.GControl.Size = New System.Drawing.Size(1017, 468)
    Me.GControl.TabIndex = 1
    Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
    '
    'GView
    '
    Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSklad, Me.colDOK, Me.colDatDok, Me.colSifra, Me.colNaziv, Me.colMPV, Me.colPopT_KM, Me.colPopT_POS, Me.colPopRacunica, Me.colPopOpis, Me.colKorisnik, Me.colDatum_Vrijeme, Me.colRMS_IZLAZ, Me.colP_NAZIV})
    Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
    Me.GView.GridControl = Me.GControl
    Me.GView.Name = "GView"
    Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
    Me.GView.OptionsLayout.StoreAllOptions = True
    Me.GView.OptionsLayout.StoreAppearance = True
    Me.GView.OptionsNavigation.UseTabKey = False
    Me.GView.OptionsView.ShowAutoFilterRow = True
    Me.GView.OptionsView.ShowFooter = True
    Me.GView.OptionsView.ShowGroupPanel = False
    Me.GView.OptionsView.ShowIndicator = False
    Me.GView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSklad, DevExpress.Data.ColumnSortOrder.Ascending)})
    '
    'colSklad
    '
    Me.colSklad.Caption = "sklad"
    Me.colSklad.FieldName = "RMZ_SKLADISTE"
    Me.colSklad.Name = "colSklad"
    Me.colSklad.OptionsColumn.AllowEdit = False
    Me.colSklad.OptionsColumn.AllowFocus = False
    Me.colSklad.OptionsColumn.FixedWidth = True
    Me.colSklad.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colSklad.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
    Me.colSklad.Visible = True
    Me.colSklad.VisibleIndex = 0
    '
    'colDOK
    '
    Me.colDOK.Caption = "dok"
    Me.colDOK.FieldName = "RMZ_DOK"
    Me.colDOK.Name = "colDOK"
    Me.colDOK.OptionsColumn.AllowEdit = False
    Me.colDOK.OptionsColumn.AllowFocus = False
    Me.colDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colDOK.Visible = True
    Me.colDOK.VisibleIndex = 1
    Me.colDOK.Width = 94
    '
    'colDatDok
    '
    Me.colDatDok.Caption = "datdok"
    Me.colDatDok.FieldName = "RMZ_DATDOK"
    Me.colDatDok.Name = "colDatDok"
    Me.colDatDok.OptionsColumn.AllowEdit = False
    Me.colDatDok.OptionsColumn.AllowFocus = False
    Me.colDatDok.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colDatDok.Visible = True
    Me.colDatDok.VisibleIndex = 2
    Me.colDatDok.Width = 82
    '
    'colSifra
    '
    Me.colSifra.Caption = "sifra"
    Me.colSifra.FieldName = "RMS_SIFRA"
    Me.colSifra.Name = "colSifra"
    Me.colSifra.OptionsColumn.AllowEdit = False
    Me.colSifra.OptionsColumn.AllowFocus = False
    Me.colSifra.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colSifra.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
    Me.colSifra.Visible = True
    Me.colSifra.VisibleIndex = 3
    Me.colSifra.Width = 76
    '
    'colNaziv
    '
    Me.colNaziv.Caption = "naziv"
    Me.colNaziv.FieldName = "ART_NAZIV"
    Me.colNaziv.Name = "colNaziv"
    Me.colNaziv.OptionsColumn.AllowEdit = False
    Me.colNaziv.OptionsColumn.AllowFocus = False
    Me.colNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colNaziv.Visible = True
    Me.colNaziv.VisibleIndex = 4
    Me.colNaziv.Width = 118
    '
    'colMPV
    '
    Me.colMPV.AppearanceCell.Options.UseTextOptions = True
    Me.colMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colMPV.AppearanceHeader.Options.UseTextOptions = True
    Me.colMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colMPV.Caption = "mpv"
    Me.colMPV.DisplayFormat.FormatString = "n2"
    Me.colMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colMPV.FieldName = "RMS_IZLAZMPV"
    Me.colMPV.Name = "colMPV"
    Me.colMPV.OptionsColumn.AllowEdit = False
    Me.colMPV.OptionsColumn.AllowFocus = False
    Me.colMPV.OptionsColumn.ShowInCustomizationForm = False
    Me.colMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}")})
    Me.colMPV.Visible = True
    Me.colMPV.VisibleIndex = 5
    Me.colMPV.Width = 76
    '
    'colPopT_KM
    '
    Me.colPopT_KM.AppearanceCell.Options.UseTextOptions = True
    Me.colPopT_KM.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colPopT_KM.AppearanceHeader.Options.UseTextOptions = True
    Me.colPopT_KM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colPopT_KM.Caption = "poptkm"
    Me.colPopT_KM.DisplayFormat.FormatString = "n2"
    Me.colPopT_KM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPopT_KM.FieldName = "RMS_POPUSTV"
    Me.colPopT_KM.Name = "colPopT_KM"
    Me.colPopT_KM.OptionsColumn.AllowEdit = False
    Me.colPopT_KM.OptionsColumn.AllowFocus = False
    Me.colPopT_KM.OptionsColumn.ShowInCustomizationForm = False
    Me.colPopT_KM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colPopT_KM.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_POPUSTV", "{0:n2}")})
    Me.colPopT_KM.Visible = True
    Me.colPopT_KM.VisibleIndex = 6
    Me.colPopT_KM.Width = 76
    '
    'colPopT_POS
    '
    Me.colPopT_POS.AppearanceCell.Options.UseTextOptions = True
    Me.colPopT_POS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colPopT_POS.AppearanceHeader.Options.UseTextOptions = True
    Me.colPopT_POS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colPopT_POS.Caption = "poptpos"
    Me.colPopT_POS.DisplayFormat.FormatString = "n2"
    Me.colPopT_POS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPopT_POS.FieldName = "RMS_POPUSTPOS"
    Me.colPopT_POS.Name = "colPopT_POS"
    Me.colPopT_POS.OptionsColumn.AllowEdit = False
    Me.colPopT_POS.OptionsColumn.AllowFocus = False
    Me.colPopT_POS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colPopT_POS.Visible = True
    Me.colPopT_POS.VisibleIndex = 7
    Me.colPopT_POS.Width = 76
    '
    'colPopRacunica
    '
    Me.colPopRacunica.Caption = "PopRacunica"
    Me.colPopRacunica.FieldName = "RMS_POPUSTRACUNICA"
    Me.colPopRacunica.Name = "colPopRacunica"
    Me.colPopRacunica.OptionsColumn.AllowEdit = False
    Me.colPopRacunica.OptionsColumn.AllowFocus = False
    Me.colPopRacunica.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colPopRacunica.Visible = True
    Me.colPopRacunica.VisibleIndex = 8
    Me.colPopRacunica.Width = 76
    '
    'colPopOpis
    '
    Me.colPopOpis.Caption = "PopOpis"
    Me.colPopOpis.FieldName = "RMS_POPUSTOPIS"
    Me.colPopOpis.Name = "colPopOpis"
    Me.colPopOpis.OptionsColumn.AllowEdit = False
    Me.colPopOpis.OptionsColumn.AllowFocus = False
    Me.colPopOpis.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colPopOpis.Visible = True
    Me.colPopOpis.VisibleIndex = 9
    Me.colPopOpis.Width = 69
    '
    'colKorisnik
    '
    Me.colKorisnik.Caption = "korisnik"
    Me.colKorisnik.FieldName = "IME"
    Me.colKorisnik.Name = "colKorisnik"
    Me.colKorisnik.OptionsColumn.AllowEdit = False
    Me.colKorisnik.OptionsColumn.AllowFocus = False
    Me.colKorisnik.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colKorisnik.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
    Me.colKorisnik.Visible = True
    Me.colKorisnik.VisibleIndex = 10
    Me.colKorisnik.Width = 81
    '
    'colDatum_Vrijeme
    '
    Me.colDatum_Vrijeme.Caption = "datum_vrijeme"
    Me.colDatum_Vrijeme.DisplayFormat.FormatString = "t"
    Me.colDatum_Vrijeme.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colDatum_Vrijeme.FieldName = "RMS_DATUM_VRIJEME"
    Me.colDatum_Vrijeme.Name = "colDatum_Vrijeme"
    Me.colDatum_Vrijeme.OptionsColumn.AllowEdit = False
    Me.colDatum_Vrijeme.OptionsColumn.AllowFocus = False
    Me.colDatum_Vrijeme.Visible = True
    Me.colDatum_Vrijeme.VisibleIndex = 11
    Me.colDatum_Vrijeme.Width = 114
    '
    'colRMS_IZLAZ
    '
    Me.colRMS_IZLAZ.AppearanceCell.Options.UseTextOptions = True
    Me.colRMS_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
    Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRMS_IZLAZ.Caption = "izlaz"
    Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
    Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
    Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
    Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
    Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
    Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colRMS_IZLAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZ", "{0:n2}")})
    Me.colRMS_IZLAZ.Visible = True
    Me.colRMS_IZLAZ.VisibleIndex = 12
    '
    'colP_NAZIV
    '
    Me.colP_NAZIV.Caption = "kupac"
    Me.colP_NAZIV.FieldName = "P_NAZIV"
    Me.colP_NAZIV.Name = "colP_NAZIV"
    Me.colP_NAZIV.OptionsColumn.AllowEdit = False
    Me.colP_NAZIV.OptionsColumn.AllowFocus = False
    Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
    Me.colP_NAZIV.Visible = True
    Me.colP_NAZIV.VisibleIndex = 13
    '
    'btnOsvjezi
    '
    Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnOsvjezi.Image = CType(resources.GetObject("btnOsvjezi.Image"), System.Drawing.Image)
    Me.btnOsvjezi.Location = New System.Drawing.Point(917, 7)
    Me.btnOsvjezi.Name = "btnOsvjezi"
    Me.btnOsvjezi.Size = New System.Drawing.Size(80, 80)
    Me.btnOsvjezi.TabIndex = 11
    Me.btnOsvjezi.UseVisualStyleBackColor = True
    '
    'deOdDatuma
    '
    Me.deOdDatuma.EditValue = Nothing
    Me.deOdDatuma.EnterMoveNextControl = True
    Me.deOdDatuma.Location = New System.Drawing.Point(85, 22)
    Me.deOdDatuma.Name = "deOdDatuma"
    Me.deOdDatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.deOdDatuma.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.deOdDatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.deOdDatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.deOdDatuma.Properties.Mask.EditMask = ""
    Me.deOdDatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
    Me.deOdDatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
    Me.deOdDatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 41, 40, 0)
    Me.deOdDatuma.Size = New System.Drawing.Size(115, 20)
    Me.deOdDatuma.TabIndex = 8
    '
    'lblOdDatuma
    '
    Me.lblOdDatuma.Location = New System.Drawing.Point(18, 25)
    Me.lblOdDatuma.Name = "lblOdDatuma"
    Me.lblOdDatuma.Size = New System.Drawing.Size(54, 13)
    Me.lblOdDatuma.TabIndex = 7
    Me.lblOdDatuma.Text = "Od Datuma"
    '
    'lblDoDatuma
    '
    Me.lblDoDatuma.Location = New System.Drawing.Point(18, 51)
    Me.lblDoDatuma.Name = "lblDoDatuma"
    Me.lblDoDatuma.Size = New System.Drawing.Size(53, 13)
    Me.lblDoDatuma.TabIndex = 9
    Me.lblDoDatuma.Text = "Do Datuma"
    '
    'deDodatuma
    '
    Me.deDodatuma.EditValue = Nothing
    Me.deDodatuma.EnterMoveNextControl = True
    Me.deDodatuma.Location = New System.Drawing.Point(85, 48)
    Me.deDodatuma.Name = "deDodatuma"
    Me.deDodatuma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.deDodatuma.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.deDodatuma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.deDodatuma.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.deDodatuma.Properties.Mask.EditMask = ""
    Me.deDodatuma.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
    Me.deDodatuma.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
    Me.deDodatuma.Properties.NullDate = New Date(1939, 7, 7, 16, 41, 52, 0)
    Me.deDodatuma.Size = New System.Drawing.Size(115, 20)
    Me.deDodatuma.TabIndex = 10
    '
    'btnExportCSV
    '
    Me.btnExportCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnExportCSV.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnExportCSV.ImageOptions.Image = CType(resources.GetObject("btnExportCSV.ImageOptions.Image"), System.Drawing.Image)
    Me.btnExportCSV.Location = New System.Drawing.Point(830, 571)
    Me.btnExportCSV.Name = "btnExportCSV"
    Me.btnExportCSV.Size = New System.Drawing.Size(96, 32)
    Me.btnExportCSV.TabIndex = 58
    Me.btnExportCSV.Text = "export"
    '
    'btnPrint
    '
    Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
    Me.btnPrint.Location = New System.Drawing.Point(932, 571)
    Me.btnPrint.Name = "btnPrint"
    Me.btnPrint.Size = New System.Drawing.Size(96, 32)
    Me.btnPrint.TabIndex = 56
    Me.btnPrint.Text = "print"
    '
    'btnIzlaz
    '
    Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnIzlaz.ImageOptions.Image = CType(resources.GetObject("btnIzlaz.ImageOptions.Image"), System.Drawing.Image)
    Me.btnIzlaz.Location = New System.Drawing.Point(12, 567)
    Me.btnIzlaz.Name = "btnIzlaz"
    Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
    Me.btnIzlaz.TabIndex = 57
    Me.btnIzlaz.Text = "izlaz"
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
    Me.PrintableComponentLink1.Component = Me.GControl
    Me.PrintableComponentLink1.Landscape = True
    Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
    Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
    '
    'cboOpcije
    '
    Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cboOpcije.EnterMoveNextControl = True
    Me.cboOpcije.Location = New System.Drawing.Point(1005, 10)
    Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
    Me.cboOpcije.Name = "cboOpcije"
    Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
    Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
    Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cboOpcije.Properties.DropDownRows = 9
    Me.cboOpcije.Properties.NullText = ""
    Me.cboOpcije.Properties.ShowFooter = False
    Me.cboOpcije.Properties.ShowHeader = False
    Me.cboOpcije.Properties.ShowLines = False
    Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
    Me.cboOpcije.TabIndex = 59
    '
    'PopustiForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnIzlaz
    Me.ClientSize = New System.Drawing.Size(1039, 607)
    Me.Controls.Add(Me.cboOpcije)
    Me.Controls.Add(Me.btnExportCSV)
    Me.Controls.Add(Me.btnPrint)
    Me.Controls.Add(Me.btnIzlaz)
    Me.Controls.Add(Me.btnOsvjezi)
    Me.Controls.Add(Me.deOdDatuma)
    Me.Controls.Add(Me.lblOdDatuma)
    Me.Controls.Add(Me.lblDoDatuma)
    Me.Controls.Add(Me.deDodatuma)
    Me.Controls.Add(Me.GControl)
    Me.IconOptions.Icon = CType(resources.GetObject("PopustiForm.IconOptions.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "PopustiForm"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "PopustiForm"
    CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deOdDatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deOdDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deDodatuma.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.deDodatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
  Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents colSklad As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDOK As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDatDok As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colSifra As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colNaziv As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colMPV As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPopT_KM As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents btnOsvjezi As System.Windows.Forms.Button
  Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
  Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
  Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
  Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
  Friend WithEvents colPopT_POS As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPopRacunica As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPopOpis As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colKorisnik As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDatum_Vrijeme As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents btnExportCSV As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
  Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
  Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
End Class
