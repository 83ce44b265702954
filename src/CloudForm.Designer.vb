<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CloudForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CloudForm))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_printajListu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_Crna = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_DISTRIBUTERID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_FIRMAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_FIRMAIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_CAL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_FIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_ROBNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_PRO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_CRNALISTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldatumCrnaLista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_URI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_CIJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUKUPNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_DOCKVOTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colP_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_NAPOMENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_ELI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_EMI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_POS_RESTORAN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_POS_PUMPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_POS_APOTEKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_TRAVEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colF_HOTEL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm
        Me.GControl.Location = New System.Drawing.Point(12, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(920, 617)
        Me.GControl.TabIndex = 2
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_printajListu, Me.ToolStripMenuItem1, Me.cm_Crna})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(137, 54)
        '
        'cm_printajListu
        '
        Me.cm_printajListu.Image = CType(resources.GetObject("cm_printajListu.Image"), System.Drawing.Image)
        Me.cm_printajListu.Name = "cm_printajListu"
        Me.cm_printajListu.Size = New System.Drawing.Size(136, 22)
        Me.cm_printajListu.Text = "Printaj Listu"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(133, 6)
        '
        'cm_Crna
        '
        Me.cm_Crna.Image = CType(resources.GetObject("cm_Crna.Image"), System.Drawing.Image)
        Me.cm_Crna.Name = "cm_Crna"
        Me.cm_Crna.Size = New System.Drawing.Size(136, 22)
        Me.cm_Crna.Text = "Crna Lista"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colP_ID, Me.colP_NAZIV, Me.colP_DISTRIBUTERID, Me.colF_FIRMAID, Me.colF_FIRMAIME, Me.colF_CAL, Me.colF_FIN, Me.colF_ROBNO, Me.colF_PRO, Me.colF_CRNALISTA, Me.coldatumCrnaLista, Me.colF_URI, Me.colF_CIJENA, Me.colF_POPUSTPOS, Me.colUKUPNO, Me.colF_DOCKVOTA, Me.colP_SIFRA, Me.colF_NAPOMENA, Me.colF_ELI, Me.colF_EMI, Me.colF_POS_RESTORAN, Me.colF_POS_PUMPA, Me.colF_POS_APOTEKA, Me.colF_TRAVEL, Me.colF_HOTEL})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.ReadOnly = True
        Me.GView.OptionsCustomization.AllowGroup = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colP_ID
        '
        Me.colP_ID.Caption = "PID"
        Me.colP_ID.FieldName = "P_ID"
        Me.colP_ID.MaxWidth = 40
        Me.colP_ID.Name = "colP_ID"
        Me.colP_ID.OptionsColumn.AllowEdit = False
        Me.colP_ID.OptionsColumn.AllowFocus = False
        Me.colP_ID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "P_ID", "{0}")})
        Me.colP_ID.Visible = True
        Me.colP_ID.VisibleIndex = 0
        Me.colP_ID.Width = 26
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.Caption = "Vlasnik"
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colP_NAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 1
        Me.colP_NAZIV.Width = 35
        '
        'colP_DISTRIBUTERID
        '
        Me.colP_DISTRIBUTERID.Caption = "Distributer"
        Me.colP_DISTRIBUTERID.FieldName = "P_DISTRIBUTERID"
        Me.colP_DISTRIBUTERID.Name = "colP_DISTRIBUTERID"
        Me.colP_DISTRIBUTERID.OptionsColumn.AllowEdit = False
        Me.colP_DISTRIBUTERID.OptionsColumn.AllowFocus = False
        Me.colP_DISTRIBUTERID.OptionsColumn.ShowInCustomizationForm = False
        Me.colP_DISTRIBUTERID.Visible = True
        Me.colP_DISTRIBUTERID.VisibleIndex = 2
        Me.colP_DISTRIBUTERID.Width = 25
        '
        'colF_FIRMAID
        '
        Me.colF_FIRMAID.Caption = "FirmaID"
        Me.colF_FIRMAID.FieldName = "F_FIRMAID"
        Me.colF_FIRMAID.Name = "colF_FIRMAID"
        Me.colF_FIRMAID.OptionsColumn.AllowEdit = False
        Me.colF_FIRMAID.OptionsColumn.AllowFocus = False
        Me.colF_FIRMAID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_FIRMAID.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_FIRMAID.Visible = True
        Me.colF_FIRMAID.VisibleIndex = 3
        Me.colF_FIRMAID.Width = 25
        '
        'colF_FIRMAIME
        '
        Me.colF_FIRMAIME.Caption = "Firma"
        Me.colF_FIRMAIME.FieldName = "F_FIRMAIME"
        Me.colF_FIRMAIME.Name = "colF_FIRMAIME"
        Me.colF_FIRMAIME.OptionsColumn.AllowEdit = False
        Me.colF_FIRMAIME.OptionsColumn.AllowFocus = False
        Me.colF_FIRMAIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_FIRMAIME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_FIRMAIME.Visible = True
        Me.colF_FIRMAIME.VisibleIndex = 4
        Me.colF_FIRMAIME.Width = 35
        '
        'colF_CAL
        '
        Me.colF_CAL.Caption = "CAL"
        Me.colF_CAL.FieldName = "F_CAL"
        Me.colF_CAL.Name = "colF_CAL"
        Me.colF_CAL.OptionsColumn.AllowEdit = False
        Me.colF_CAL.OptionsColumn.AllowFocus = False
        Me.colF_CAL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_CAL.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_CAL.Visible = True
        Me.colF_CAL.VisibleIndex = 5
        Me.colF_CAL.Width = 25
        '
        'colF_FIN
        '
        Me.colF_FIN.Caption = "FIN"
        Me.colF_FIN.FieldName = "F_FIN"
        Me.colF_FIN.Name = "colF_FIN"
        Me.colF_FIN.OptionsColumn.AllowEdit = False
        Me.colF_FIN.OptionsColumn.AllowFocus = False
        Me.colF_FIN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_FIN.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_FIN.Visible = True
        Me.colF_FIN.VisibleIndex = 6
        Me.colF_FIN.Width = 25
        '
        'colF_ROBNO
        '
        Me.colF_ROBNO.Caption = "RM"
        Me.colF_ROBNO.FieldName = "F_ROBNO"
        Me.colF_ROBNO.Name = "colF_ROBNO"
        Me.colF_ROBNO.OptionsColumn.AllowEdit = False
        Me.colF_ROBNO.OptionsColumn.AllowFocus = False
        Me.colF_ROBNO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_ROBNO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_ROBNO.Visible = True
        Me.colF_ROBNO.VisibleIndex = 7
        Me.colF_ROBNO.Width = 25
        '
        'colF_PRO
        '
        Me.colF_PRO.Caption = "PRO"
        Me.colF_PRO.FieldName = "F_PRO"
        Me.colF_PRO.Name = "colF_PRO"
        Me.colF_PRO.OptionsColumn.AllowEdit = False
        Me.colF_PRO.OptionsColumn.AllowFocus = False
        Me.colF_PRO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_PRO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_PRO.Visible = True
        Me.colF_PRO.VisibleIndex = 8
        Me.colF_PRO.Width = 25
        '
        'colF_CRNALISTA
        '
        Me.colF_CRNALISTA.Caption = "Crna"
        Me.colF_CRNALISTA.FieldName = "F_CRNALISTA"
        Me.colF_CRNALISTA.Name = "colF_CRNALISTA"
        Me.colF_CRNALISTA.OptionsColumn.AllowEdit = False
        Me.colF_CRNALISTA.OptionsColumn.AllowFocus = False
        Me.colF_CRNALISTA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_CRNALISTA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_CRNALISTA.Visible = True
        Me.colF_CRNALISTA.VisibleIndex = 9
        Me.colF_CRNALISTA.Width = 25
        '
        'coldatumCrnaLista
        '
        Me.coldatumCrnaLista.AppearanceCell.Options.UseTextOptions = True
        Me.coldatumCrnaLista.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatumCrnaLista.AppearanceHeader.Options.UseTextOptions = True
        Me.coldatumCrnaLista.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldatumCrnaLista.Caption = "Datum CL"
        Me.coldatumCrnaLista.DisplayFormat.FormatString = "d"
        Me.coldatumCrnaLista.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coldatumCrnaLista.FieldName = "datumCrnaLista"
        Me.coldatumCrnaLista.Name = "coldatumCrnaLista"
        Me.coldatumCrnaLista.OptionsColumn.AllowEdit = False
        Me.coldatumCrnaLista.OptionsColumn.AllowFocus = False
        Me.coldatumCrnaLista.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Like]
        Me.coldatumCrnaLista.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.coldatumCrnaLista.Visible = True
        Me.coldatumCrnaLista.VisibleIndex = 10
        Me.coldatumCrnaLista.Width = 33
        '
        'colF_URI
        '
        Me.colF_URI.Caption = "URI"
        Me.colF_URI.FieldName = "F_URI"
        Me.colF_URI.Name = "colF_URI"
        Me.colF_URI.OptionsColumn.AllowEdit = False
        Me.colF_URI.OptionsColumn.AllowFocus = False
        Me.colF_URI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_URI.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_URI.Visible = True
        Me.colF_URI.VisibleIndex = 11
        Me.colF_URI.Width = 36
        '
        'colF_CIJENA
        '
        Me.colF_CIJENA.Caption = "Cijena"
        Me.colF_CIJENA.DisplayFormat.FormatString = "n2"
        Me.colF_CIJENA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colF_CIJENA.FieldName = "F_CIJENA"
        Me.colF_CIJENA.Name = "colF_CIJENA"
        Me.colF_CIJENA.OptionsColumn.AllowEdit = False
        Me.colF_CIJENA.OptionsColumn.AllowFocus = False
        Me.colF_CIJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_CIJENA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_CIJENA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "F_CIJENA", "{0:n2}")})
        Me.colF_CIJENA.Visible = True
        Me.colF_CIJENA.VisibleIndex = 12
        Me.colF_CIJENA.Width = 29
        '
        'colF_POPUSTPOS
        '
        Me.colF_POPUSTPOS.Caption = "Dod Cijena"
        Me.colF_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colF_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colF_POPUSTPOS.FieldName = "F_POPUSTPOS"
        Me.colF_POPUSTPOS.Name = "colF_POPUSTPOS"
        Me.colF_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colF_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colF_POPUSTPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colF_POPUSTPOS.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_POPUSTPOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "F_POPUSTPOS", "{0:n2}")})
        Me.colF_POPUSTPOS.Visible = True
        Me.colF_POPUSTPOS.VisibleIndex = 13
        Me.colF_POPUSTPOS.Width = 31
        '
        'colUKUPNO
        '
        Me.colUKUPNO.AppearanceCell.Options.UseTextOptions = True
        Me.colUKUPNO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUKUPNO.AppearanceHeader.Options.UseTextOptions = True
        Me.colUKUPNO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUKUPNO.Caption = "Ukupno"
        Me.colUKUPNO.DisplayFormat.FormatString = "n2"
        Me.colUKUPNO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUKUPNO.FieldName = "UKUPNO"
        Me.colUKUPNO.Name = "colUKUPNO"
        Me.colUKUPNO.OptionsColumn.AllowEdit = False
        Me.colUKUPNO.OptionsColumn.AllowFocus = False
        Me.colUKUPNO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colUKUPNO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UKUPNO", "{0:n2}")})
        Me.colUKUPNO.Visible = True
        Me.colUKUPNO.VisibleIndex = 14
        Me.colUKUPNO.Width = 33
        '
        'colF_DOCKVOTA
        '
        Me.colF_DOCKVOTA.AppearanceCell.Options.UseTextOptions = True
        Me.colF_DOCKVOTA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colF_DOCKVOTA.AppearanceHeader.Options.UseTextOptions = True
        Me.colF_DOCKVOTA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colF_DOCKVOTA.Caption = "HDD"
        Me.colF_DOCKVOTA.FieldName = "F_DOCKVOTA"
        Me.colF_DOCKVOTA.Name = "colF_DOCKVOTA"
        Me.colF_DOCKVOTA.OptionsColumn.AllowEdit = False
        Me.colF_DOCKVOTA.OptionsColumn.AllowFocus = False
        Me.colF_DOCKVOTA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colF_DOCKVOTA.Visible = True
        Me.colF_DOCKVOTA.VisibleIndex = 15
        Me.colF_DOCKVOTA.Width = 35
        '
        'colP_SIFRA
        '
        Me.colP_SIFRA.Caption = "Šifra"
        Me.colP_SIFRA.FieldName = "P_SIFRA"
        Me.colP_SIFRA.Name = "colP_SIFRA"
        Me.colP_SIFRA.OptionsColumn.AllowEdit = False
        Me.colP_SIFRA.OptionsColumn.AllowFocus = False
        Me.colP_SIFRA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colP_SIFRA.Visible = True
        Me.colP_SIFRA.VisibleIndex = 16
        Me.colP_SIFRA.Width = 37
        '
        'colF_NAPOMENA
        '
        Me.colF_NAPOMENA.Caption = "Napomena"
        Me.colF_NAPOMENA.FieldName = "F_NAPOMENA"
        Me.colF_NAPOMENA.Name = "colF_NAPOMENA"
        Me.colF_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colF_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colF_NAPOMENA.Visible = True
        Me.colF_NAPOMENA.VisibleIndex = 17
        Me.colF_NAPOMENA.Width = 168
        '
        'colF_ELI
        '
        Me.colF_ELI.Caption = "ELI"
        Me.colF_ELI.FieldName = "F_ELI"
        Me.colF_ELI.Name = "colF_ELI"
        Me.colF_ELI.OptionsColumn.AllowEdit = False
        Me.colF_ELI.OptionsColumn.AllowFocus = False
        Me.colF_ELI.Visible = True
        Me.colF_ELI.VisibleIndex = 18
        Me.colF_ELI.Width = 25
        '
        'colF_EMI
        '
        Me.colF_EMI.Caption = "EMI"
        Me.colF_EMI.FieldName = "F_EMI"
        Me.colF_EMI.Name = "colF_EMI"
        Me.colF_EMI.OptionsColumn.AllowEdit = False
        Me.colF_EMI.OptionsColumn.AllowFocus = False
        Me.colF_EMI.Visible = True
        Me.colF_EMI.VisibleIndex = 19
        Me.colF_EMI.Width = 33
        '
        'colF_POS_RESTORAN
        '
        Me.colF_POS_RESTORAN.Caption = "Touch"
        Me.colF_POS_RESTORAN.FieldName = "F_POS_RESTORAN"
        Me.colF_POS_RESTORAN.Name = "colF_POS_RESTORAN"
        Me.colF_POS_RESTORAN.OptionsColumn.AllowEdit = False
        Me.colF_POS_RESTORAN.OptionsColumn.AllowFocus = False
        Me.colF_POS_RESTORAN.Visible = True
        Me.colF_POS_RESTORAN.VisibleIndex = 20
        Me.colF_POS_RESTORAN.Width = 23
        '
        'colF_POS_PUMPA
        '
        Me.colF_POS_PUMPA.Caption = "Pumpa"
        Me.colF_POS_PUMPA.FieldName = "F_POS_PUMPA"
        Me.colF_POS_PUMPA.Name = "colF_POS_PUMPA"
        Me.colF_POS_PUMPA.OptionsColumn.AllowEdit = False
        Me.colF_POS_PUMPA.OptionsColumn.AllowFocus = False
        Me.colF_POS_PUMPA.Visible = True
        Me.colF_POS_PUMPA.VisibleIndex = 21
        Me.colF_POS_PUMPA.Width = 23
        '
        'colF_POS_APOTEKA
        '
        Me.colF_POS_APOTEKA.Caption = "Apoteka"
        Me.colF_POS_APOTEKA.FieldName = "F_POS_APOTEKA"
        Me.colF_POS_APOTEKA.Name = "colF_POS_APOTEKA"
        Me.colF_POS_APOTEKA.OptionsColumn.AllowEdit = False
        Me.colF_POS_APOTEKA.OptionsColumn.AllowFocus = False
        Me.colF_POS_APOTEKA.Visible = True
        Me.colF_POS_APOTEKA.VisibleIndex = 22
        Me.colF_POS_APOTEKA.Width = 23
        '
        'colF_TRAVEL
        '
        Me.colF_TRAVEL.Caption = "FU"
        Me.colF_TRAVEL.FieldName = "F_TRAVEL"
        Me.colF_TRAVEL.Name = "colF_TRAVEL"
        Me.colF_TRAVEL.OptionsColumn.AllowEdit = False
        Me.colF_TRAVEL.OptionsColumn.AllowFocus = False
        Me.colF_TRAVEL.Visible = True
        Me.colF_TRAVEL.VisibleIndex = 23
        Me.colF_TRAVEL.Width = 31
        '
        'colF_HOTEL
        '
        Me.colF_HOTEL.Caption = "Hotel"
        Me.colF_HOTEL.FieldName = "F_HOTEL"
        Me.colF_HOTEL.Name = "colF_HOTEL"
        Me.colF_HOTEL.OptionsColumn.AllowEdit = False
        Me.colF_HOTEL.OptionsColumn.AllowFocus = False
        Me.colF_HOTEL.Visible = True
        Me.colF_HOTEL.VisibleIndex = 24
        Me.colF_HOTEL.Width = 85
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(909, 12)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 3
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 112
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Opisi knjizenja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Soft Ltd"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Opisi knjizenja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Opisi knjizenja"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Opisi knjizenja"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Opisi knjizenja"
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
        'CloudForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 641)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(946, 673)
        Me.Name = "CloudForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "lorneTra Cloud"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_DISTRIBUTERID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_FIRMAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_FIRMAIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_CAL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_FIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_ROBNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_PRO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_CRNALISTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldatumCrnaLista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_URI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_CIJENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUKUPNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_DOCKVOTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colF_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_ELI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_EMI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_POS_RESTORAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_POS_PUMPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_POS_APOTEKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_TRAVEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colF_HOTEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_printajListu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_Crna As System.Windows.Forms.ToolStripMenuItem
End Class
