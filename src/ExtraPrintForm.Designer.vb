Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtraPrintForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExtraPrintForm))
        Me.cboDatum = New DevExpress.XtraEditors.DateEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPOSE_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ODDAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DODAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_SUBJECT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_SOB_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSE_CIJENA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSE_FREQ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSE_UCJENI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSE_KOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSE_VAUCHER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSE_POPUST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSE_CIJENAPOPUST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_POSS_STATUSSTAVKE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PNL = New DevExpress.XtraEditors.PanelControl()
        Me.gboPosjete = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.gboPosjeteView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblBoravak = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.lblPopustPos = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.ceCijenaPopustIZNOS = New DevExpress.XtraEditors.CalcEdit()
        Me.cePopustPos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCijena = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijena = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKol = New DevExpress.XtraEditors.LabelControl()
        Me.seKol = New DevExpress.XtraEditors.SpinEdit()
        Me.lblUsluga = New DevExpress.XtraEditors.LabelControl()
        Me.gboUsluga = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.gboUslugaView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cocVM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocDM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocTIPNIZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocTIPFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocKATNIZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cocKATFLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.cboDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PNL.SuspendLayout()
        CType(Me.gboPosjete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboPosjeteView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaPopustIZNOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboUsluga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gboUslugaView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboDatum
        '
        Me.cboDatum.EditValue = Nothing
        Me.cboDatum.Location = New System.Drawing.Point(12, 12)
        Me.cboDatum.Name = "cboDatum"
        Me.cboDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cboDatum.Size = New System.Drawing.Size(132, 20)
        Me.cboDatum.TabIndex = 65
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 38)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(666, 512)
        Me.GControl.TabIndex = 66
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPOSE_ID, Me.col_POSS_ID, Me.col_POSS_BROJ, Me.colDatum, Me.col_ODDAT, Me.col_DODAT, Me.col_POSS_SUBJECT, Me.col_SOB_BROJ, Me.col_ART_SIFRA, Me.col_ART_NAZIV, Me.colPOSE_CIJENA, Me.col_POSE_FREQ, Me.colPOSE_UCJENI, Me.colPOSE_KOL, Me.colPOSE_VAUCHER, Me.colPOSE_POPUST, Me.colPOSE_CIJENAPOPUST, Me.col_POSS_STATUSSTAVKE})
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
        'colPOSE_ID
        '
        Me.colPOSE_ID.Caption = "id"
        Me.colPOSE_ID.FieldName = "POSE_ID"
        Me.colPOSE_ID.Name = "colPOSE_ID"
        Me.colPOSE_ID.OptionsColumn.AllowEdit = False
        Me.colPOSE_ID.OptionsColumn.AllowFocus = False
        Me.colPOSE_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'col_POSS_ID
        '
        Me.col_POSS_ID.Caption = "id"
        Me.col_POSS_ID.FieldName = "POSS_ID"
        Me.col_POSS_ID.Name = "col_POSS_ID"
        Me.col_POSS_ID.OptionsColumn.AllowEdit = False
        Me.col_POSS_ID.OptionsColumn.AllowFocus = False
        Me.col_POSS_ID.OptionsColumn.FixedWidth = True
        Me.col_POSS_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.col_POSS_ID.Width = 81
        '
        'col_POSS_BROJ
        '
        Me.col_POSS_BROJ.Caption = "brojrez"
        Me.col_POSS_BROJ.FieldName = "POSS_BROJ"
        Me.col_POSS_BROJ.Name = "col_POSS_BROJ"
        Me.col_POSS_BROJ.OptionsColumn.AllowEdit = False
        Me.col_POSS_BROJ.OptionsColumn.AllowFocus = False
        Me.col_POSS_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_POSS_BROJ.Visible = True
        Me.col_POSS_BROJ.VisibleIndex = 0
        Me.col_POSS_BROJ.Width = 51
        '
        'colDatum
        '
        Me.colDatum.Caption = "datum"
        Me.colDatum.FieldName = "POSE_DATUM_VRIJEME"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.OptionsColumn.AllowEdit = False
        Me.colDatum.OptionsColumn.AllowFocus = False
        Me.colDatum.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 1
        '
        'col_ODDAT
        '
        Me.col_ODDAT.Caption = "oddatum"
        Me.col_ODDAT.FieldName = "ODDAT"
        Me.col_ODDAT.Name = "col_ODDAT"
        Me.col_ODDAT.OptionsColumn.AllowEdit = False
        Me.col_ODDAT.OptionsColumn.AllowFocus = False
        Me.col_ODDAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.col_ODDAT.Visible = True
        Me.col_ODDAT.VisibleIndex = 2
        Me.col_ODDAT.Width = 51
        '
        'col_DODAT
        '
        Me.col_DODAT.Caption = "dodatum"
        Me.col_DODAT.FieldName = "DODAT"
        Me.col_DODAT.Name = "col_DODAT"
        Me.col_DODAT.OptionsColumn.AllowEdit = False
        Me.col_DODAT.OptionsColumn.AllowFocus = False
        Me.col_DODAT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.col_DODAT.Visible = True
        Me.col_DODAT.VisibleIndex = 3
        Me.col_DODAT.Width = 51
        '
        'col_POSS_SUBJECT
        '
        Me.col_POSS_SUBJECT.Caption = "osoba"
        Me.col_POSS_SUBJECT.FieldName = "POSS_SUBJECT"
        Me.col_POSS_SUBJECT.Name = "col_POSS_SUBJECT"
        Me.col_POSS_SUBJECT.OptionsColumn.AllowEdit = False
        Me.col_POSS_SUBJECT.OptionsColumn.AllowFocus = False
        Me.col_POSS_SUBJECT.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_POSS_SUBJECT.Visible = True
        Me.col_POSS_SUBJECT.VisibleIndex = 4
        Me.col_POSS_SUBJECT.Width = 51
        '
        'col_SOB_BROJ
        '
        Me.col_SOB_BROJ.Caption = "soba sboj"
        Me.col_SOB_BROJ.FieldName = "SOB_BROJ"
        Me.col_SOB_BROJ.Name = "col_SOB_BROJ"
        Me.col_SOB_BROJ.OptionsColumn.AllowEdit = False
        Me.col_SOB_BROJ.OptionsColumn.AllowFocus = False
        Me.col_SOB_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_SOB_BROJ.Visible = True
        Me.col_SOB_BROJ.VisibleIndex = 5
        Me.col_SOB_BROJ.Width = 51
        '
        'col_ART_SIFRA
        '
        Me.col_ART_SIFRA.Caption = "sifra"
        Me.col_ART_SIFRA.FieldName = "ART_SIFRA"
        Me.col_ART_SIFRA.Name = "col_ART_SIFRA"
        Me.col_ART_SIFRA.OptionsColumn.AllowEdit = False
        Me.col_ART_SIFRA.OptionsColumn.AllowFocus = False
        Me.col_ART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ART_SIFRA.Visible = True
        Me.col_ART_SIFRA.VisibleIndex = 6
        Me.col_ART_SIFRA.Width = 51
        '
        'col_ART_NAZIV
        '
        Me.col_ART_NAZIV.Caption = "naziv"
        Me.col_ART_NAZIV.FieldName = "ART_NAZIV"
        Me.col_ART_NAZIV.Name = "col_ART_NAZIV"
        Me.col_ART_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_ART_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_ART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Equals
        Me.col_ART_NAZIV.Visible = True
        Me.col_ART_NAZIV.VisibleIndex = 7
        Me.col_ART_NAZIV.Width = 51
        '
        'colPOSE_CIJENA
        '
        Me.colPOSE_CIJENA.AppearanceHeader.Options.UseTextOptions = True
        Me.colPOSE_CIJENA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPOSE_CIJENA.Caption = "cijena"
        Me.colPOSE_CIJENA.DisplayFormat.FormatString = "n2"
        Me.colPOSE_CIJENA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPOSE_CIJENA.FieldName = "POSE_CIJENA"
        Me.colPOSE_CIJENA.Name = "colPOSE_CIJENA"
        Me.colPOSE_CIJENA.OptionsColumn.AllowEdit = False
        Me.colPOSE_CIJENA.OptionsColumn.AllowFocus = False
        Me.colPOSE_CIJENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSE_CIJENA.Visible = True
        Me.colPOSE_CIJENA.VisibleIndex = 8
        Me.colPOSE_CIJENA.Width = 51
        '
        'col_POSE_FREQ
        '
        Me.col_POSE_FREQ.Caption = "freq"
        Me.col_POSE_FREQ.FieldName = "POSE_FREQ"
        Me.col_POSE_FREQ.Name = "col_POSE_FREQ"
        Me.col_POSE_FREQ.OptionsColumn.AllowEdit = False
        Me.col_POSE_FREQ.OptionsColumn.AllowFocus = False
        Me.col_POSE_FREQ.OptionsColumn.ShowInCustomizationForm = False
        Me.col_POSE_FREQ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_POSE_FREQ.Width = 51
        '
        'colPOSE_UCJENI
        '
        Me.colPOSE_UCJENI.Caption = "u cijeni"
        Me.colPOSE_UCJENI.FieldName = "POSE_UCIJENI"
        Me.colPOSE_UCJENI.Name = "colPOSE_UCJENI"
        Me.colPOSE_UCJENI.OptionsColumn.AllowEdit = False
        Me.colPOSE_UCJENI.OptionsColumn.AllowFocus = False
        Me.colPOSE_UCJENI.OptionsColumn.ShowInCustomizationForm = False
        Me.colPOSE_UCJENI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSE_UCJENI.Width = 51
        '
        'colPOSE_KOL
        '
        Me.colPOSE_KOL.AppearanceHeader.Options.UseTextOptions = True
        Me.colPOSE_KOL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPOSE_KOL.Caption = "kol"
        Me.colPOSE_KOL.DisplayFormat.FormatString = "N2"
        Me.colPOSE_KOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPOSE_KOL.FieldName = "POSE_KOL"
        Me.colPOSE_KOL.Name = "colPOSE_KOL"
        Me.colPOSE_KOL.OptionsColumn.AllowEdit = False
        Me.colPOSE_KOL.OptionsColumn.AllowFocus = False
        Me.colPOSE_KOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSE_KOL.Visible = True
        Me.colPOSE_KOL.VisibleIndex = 9
        Me.colPOSE_KOL.Width = 51
        '
        'colPOSE_VAUCHER
        '
        Me.colPOSE_VAUCHER.Caption = "vauccher"
        Me.colPOSE_VAUCHER.FieldName = "POSE_VAUCHER"
        Me.colPOSE_VAUCHER.Name = "colPOSE_VAUCHER"
        Me.colPOSE_VAUCHER.OptionsColumn.AllowEdit = False
        Me.colPOSE_VAUCHER.OptionsColumn.AllowFocus = False
        Me.colPOSE_VAUCHER.OptionsColumn.ShowInCustomizationForm = False
        Me.colPOSE_VAUCHER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSE_VAUCHER.Width = 51
        '
        'colPOSE_POPUST
        '
        Me.colPOSE_POPUST.AppearanceHeader.Options.UseTextOptions = True
        Me.colPOSE_POPUST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPOSE_POPUST.Caption = "popust pos"
        Me.colPOSE_POPUST.DisplayFormat.FormatString = "N2"
        Me.colPOSE_POPUST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPOSE_POPUST.FieldName = "POSE_POPUST"
        Me.colPOSE_POPUST.Name = "colPOSE_POPUST"
        Me.colPOSE_POPUST.OptionsColumn.AllowEdit = False
        Me.colPOSE_POPUST.OptionsColumn.AllowFocus = False
        Me.colPOSE_POPUST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSE_POPUST.Visible = True
        Me.colPOSE_POPUST.VisibleIndex = 10
        '
        'colPOSE_CIJENAPOPUST
        '
        Me.colPOSE_CIJENAPOPUST.AppearanceHeader.Options.UseTextOptions = True
        Me.colPOSE_CIJENAPOPUST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPOSE_CIJENAPOPUST.Caption = "iznos"
        Me.colPOSE_CIJENAPOPUST.DisplayFormat.FormatString = "N2"
        Me.colPOSE_CIJENAPOPUST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPOSE_CIJENAPOPUST.FieldName = "POSE_CIJENAPOPUST"
        Me.colPOSE_CIJENAPOPUST.Name = "colPOSE_CIJENAPOPUST"
        Me.colPOSE_CIJENAPOPUST.OptionsColumn.AllowEdit = False
        Me.colPOSE_CIJENAPOPUST.OptionsColumn.AllowFocus = False
        Me.colPOSE_CIJENAPOPUST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOSE_CIJENAPOPUST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "POSE_CIJENAPOPUST", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colPOSE_CIJENAPOPUST.Visible = True
        Me.colPOSE_CIJENAPOPUST.VisibleIndex = 11
        '
        'col_POSS_STATUSSTAVKE
        '
        Me.col_POSS_STATUSSTAVKE.Caption = "status"
        Me.col_POSS_STATUSSTAVKE.FieldName = "POSS_STATUSSTAVKE"
        Me.col_POSS_STATUSSTAVKE.Name = "col_POSS_STATUSSTAVKE"
        Me.col_POSS_STATUSSTAVKE.OptionsColumn.AllowEdit = False
        Me.col_POSS_STATUSSTAVKE.OptionsColumn.AllowFocus = False
        Me.col_POSS_STATUSSTAVKE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_POSS_STATUSSTAVKE.Visible = True
        Me.col_POSS_STATUSSTAVKE.VisibleIndex = 12
        Me.col_POSS_STATUSSTAVKE.Width = 50
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(748, 85)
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
        Me.cboOpcije.Size = New System.Drawing.Size(24, 18)
        Me.cboOpcije.TabIndex = 73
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
        Me.btnIzlaz.TabIndex = 101
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(684, 477)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 100
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(684, 439)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 70
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(684, 401)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 69
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(684, 363)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 68
        Me.btnNovi.Text = "Novi"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kategorije soba"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "BelneRio"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kategorije soba"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kategorije soba"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Šifrarnik-Kategorije soba"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "BelneRio-Kategorije soba"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(708, 15)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 74
        '
        'PNL
        '
        Me.PNL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PNL.Controls.Add(Me.gboPosjete)
        Me.PNL.Controls.Add(Me.lblBoravak)
        Me.PNL.Controls.Add(Me.lblIznos)
        Me.PNL.Controls.Add(Me.lblPopustPos)
        Me.PNL.Controls.Add(Me.lblDatum)
        Me.PNL.Controls.Add(Me.deDatum)
        Me.PNL.Controls.Add(Me.ceCijenaPopustIZNOS)
        Me.PNL.Controls.Add(Me.cePopustPos)
        Me.PNL.Controls.Add(Me.lblCijena)
        Me.PNL.Controls.Add(Me.ceCijena)
        Me.PNL.Controls.Add(Me.lblKol)
        Me.PNL.Controls.Add(Me.seKol)
        Me.PNL.Controls.Add(Me.lblUsluga)
        Me.PNL.Controls.Add(Me.gboUsluga)
        Me.PNL.Location = New System.Drawing.Point(12, 325)
        Me.PNL.Name = "PNL"
        Me.PNL.Size = New System.Drawing.Size(666, 224)
        Me.PNL.TabIndex = 70
        Me.PNL.Visible = False
        '
        'gboPosjete
        '
        Me.gboPosjete.EnterMoveNextControl = True
        Me.gboPosjete.Location = New System.Drawing.Point(185, 24)
        Me.gboPosjete.Name = "gboPosjete"
        Me.gboPosjete.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboPosjete.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboPosjete.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboPosjete.Properties.DisplayMember = "DM"
        Me.gboPosjete.Properties.NullText = ""
        Me.gboPosjete.Properties.PopupFormSize = New System.Drawing.Size(680, 400)
        Me.gboPosjete.Properties.PopupView = Me.gboPosjeteView
        Me.gboPosjete.Properties.ShowFooter = False
        Me.gboPosjete.Properties.ValueMember = "VM"
        Me.gboPosjete.Size = New System.Drawing.Size(366, 20)
        Me.gboPosjete.TabIndex = 71
        '
        'gboPosjeteView
        '
        Me.gboPosjeteView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.gboPosjeteView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gboPosjeteView.Name = "gboPosjeteView"
        Me.gboPosjeteView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gboPosjeteView.OptionsView.ShowAutoFilterRow = True
        Me.gboPosjeteView.OptionsView.ShowGroupPanel = False
        Me.gboPosjeteView.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "VM"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.FieldName = "DM"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.FieldName = "POSS_BROJ"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.FieldName = "SOB_BROJ"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.FieldName = "POSS_SUBJECT"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'lblBoravak
        '
        Me.lblBoravak.Location = New System.Drawing.Point(54, 27)
        Me.lblBoravak.Name = "lblBoravak"
        Me.lblBoravak.Size = New System.Drawing.Size(49, 13)
        Me.lblBoravak.TabIndex = 24
        Me.lblBoravak.Text = "lblBoravak"
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(54, 158)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(36, 13)
        Me.lblIznos.TabIndex = 23
        Me.lblIznos.Text = "lblIznos"
        '
        'lblPopustPos
        '
        Me.lblPopustPos.Location = New System.Drawing.Point(54, 132)
        Me.lblPopustPos.Name = "lblPopustPos"
        Me.lblPopustPos.Size = New System.Drawing.Size(60, 13)
        Me.lblPopustPos.TabIndex = 22
        Me.lblPopustPos.Text = "lblPopustPos"
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(54, 184)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 21
        Me.lblDatum.Text = "lblDatum"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(185, 181)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Size = New System.Drawing.Size(126, 20)
        Me.deDatum.TabIndex = 77
        '
        'ceCijenaPopustIZNOS
        '
        Me.ceCijenaPopustIZNOS.Enabled = False
        Me.ceCijenaPopustIZNOS.EnterMoveNextControl = True
        Me.ceCijenaPopustIZNOS.Location = New System.Drawing.Point(185, 155)
        Me.ceCijenaPopustIZNOS.Name = "ceCijenaPopustIZNOS"
        Me.ceCijenaPopustIZNOS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaPopustIZNOS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaPopustIZNOS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaPopustIZNOS.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaPopustIZNOS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaPopustIZNOS.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaPopustIZNOS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaPopustIZNOS.Properties.Mask.EditMask = "n2"
        Me.ceCijenaPopustIZNOS.Size = New System.Drawing.Size(126, 20)
        Me.ceCijenaPopustIZNOS.TabIndex = 76
        '
        'cePopustPos
        '
        Me.cePopustPos.EnterMoveNextControl = True
        Me.cePopustPos.Location = New System.Drawing.Point(185, 129)
        Me.cePopustPos.Name = "cePopustPos"
        Me.cePopustPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopustPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopustPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopustPos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopustPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.EditFormat.FormatString = "n2"
        Me.cePopustPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.Mask.EditMask = "n2"
        Me.cePopustPos.Size = New System.Drawing.Size(126, 20)
        Me.cePopustPos.TabIndex = 75
        '
        'lblCijena
        '
        Me.lblCijena.Location = New System.Drawing.Point(54, 106)
        Me.lblCijena.Name = "lblCijena"
        Me.lblCijena.Size = New System.Drawing.Size(40, 13)
        Me.lblCijena.TabIndex = 16
        Me.lblCijena.Text = "lblCijena"
        '
        'ceCijena
        '
        Me.ceCijena.EnterMoveNextControl = True
        Me.ceCijena.Location = New System.Drawing.Point(185, 103)
        Me.ceCijena.Name = "ceCijena"
        Me.ceCijena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijena.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijena.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijena.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.EditFormat.FormatString = "n2"
        Me.ceCijena.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijena.Properties.Mask.EditMask = "n2"
        Me.ceCijena.Size = New System.Drawing.Size(126, 20)
        Me.ceCijena.TabIndex = 74
        '
        'lblKol
        '
        Me.lblKol.Location = New System.Drawing.Point(54, 79)
        Me.lblKol.Name = "lblKol"
        Me.lblKol.Size = New System.Drawing.Size(24, 13)
        Me.lblKol.TabIndex = 15
        Me.lblKol.Text = "lblKol"
        '
        'seKol
        '
        Me.seKol.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.EnterMoveNextControl = True
        Me.seKol.Location = New System.Drawing.Point(185, 76)
        Me.seKol.Name = "seKol"
        Me.seKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seKol.Properties.DisplayFormat.FormatString = "n0"
        Me.seKol.Properties.EditFormat.FormatString = "n0"
        Me.seKol.Properties.Mask.EditMask = "n0"
        Me.seKol.Properties.MaxValue = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.seKol.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seKol.Size = New System.Drawing.Size(126, 20)
        Me.seKol.TabIndex = 73
        '
        'lblUsluga
        '
        Me.lblUsluga.Location = New System.Drawing.Point(54, 53)
        Me.lblUsluga.Name = "lblUsluga"
        Me.lblUsluga.Size = New System.Drawing.Size(42, 13)
        Me.lblUsluga.TabIndex = 13
        Me.lblUsluga.Text = "lblUsluga"
        '
        'gboUsluga
        '
        Me.gboUsluga.EnterMoveNextControl = True
        Me.gboUsluga.Location = New System.Drawing.Point(185, 50)
        Me.gboUsluga.Name = "gboUsluga"
        Me.gboUsluga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.gboUsluga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.gboUsluga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gboUsluga.Properties.DisplayMember = "DM"
        Me.gboUsluga.Properties.NullText = ""
        Me.gboUsluga.Properties.PopupFormSize = New System.Drawing.Size(680, 400)
        Me.gboUsluga.Properties.PopupView = Me.gboUslugaView
        Me.gboUsluga.Properties.ShowFooter = False
        Me.gboUsluga.Properties.ValueMember = "VM"
        Me.gboUsluga.Size = New System.Drawing.Size(366, 20)
        Me.gboUsluga.TabIndex = 72
        '
        'gboUslugaView
        '
        Me.gboUslugaView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cocVM, Me.cocDM, Me.cocNAZIV, Me.cocGRUPA, Me.cocSKC_CIJENASA, Me.cocTIPNIZ, Me.cocTIPFLAG, Me.cocKATNIZ, Me.cocKATFLAG})
        Me.gboUslugaView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gboUslugaView.Name = "gboUslugaView"
        Me.gboUslugaView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gboUslugaView.OptionsView.ShowAutoFilterRow = True
        Me.gboUslugaView.OptionsView.ShowGroupPanel = False
        Me.gboUslugaView.OptionsView.ShowIndicator = False
        '
        'cocVM
        '
        Me.cocVM.Caption = "GridColumn1"
        Me.cocVM.FieldName = "VM"
        Me.cocVM.Name = "cocVM"
        Me.cocVM.OptionsColumn.AllowEdit = False
        Me.cocVM.OptionsColumn.AllowFocus = False
        Me.cocVM.Visible = True
        Me.cocVM.VisibleIndex = 0
        '
        'cocDM
        '
        Me.cocDM.Caption = "GridColumn2"
        Me.cocDM.FieldName = "DM"
        Me.cocDM.Name = "cocDM"
        Me.cocDM.OptionsColumn.AllowEdit = False
        Me.cocDM.OptionsColumn.AllowFocus = False
        Me.cocDM.Visible = True
        Me.cocDM.VisibleIndex = 1
        '
        'cocNAZIV
        '
        Me.cocNAZIV.Caption = "GridColumn3"
        Me.cocNAZIV.FieldName = "NAZIV"
        Me.cocNAZIV.Name = "cocNAZIV"
        Me.cocNAZIV.OptionsColumn.AllowEdit = False
        Me.cocNAZIV.OptionsColumn.AllowFocus = False
        Me.cocNAZIV.Visible = True
        Me.cocNAZIV.VisibleIndex = 2
        '
        'cocGRUPA
        '
        Me.cocGRUPA.Caption = "GridColumn4"
        Me.cocGRUPA.FieldName = "GRUPA"
        Me.cocGRUPA.Name = "cocGRUPA"
        Me.cocGRUPA.OptionsColumn.AllowEdit = False
        Me.cocGRUPA.OptionsColumn.AllowFocus = False
        Me.cocGRUPA.Visible = True
        Me.cocGRUPA.VisibleIndex = 3
        '
        'cocSKC_CIJENASA
        '
        Me.cocSKC_CIJENASA.Caption = "GridColumn5"
        Me.cocSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.cocSKC_CIJENASA.Name = "cocSKC_CIJENASA"
        Me.cocSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.cocSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.cocSKC_CIJENASA.Visible = True
        Me.cocSKC_CIJENASA.VisibleIndex = 4
        '
        'cocTIPNIZ
        '
        Me.cocTIPNIZ.Caption = "GridColumn6"
        Me.cocTIPNIZ.FieldName = "TIPNIZ"
        Me.cocTIPNIZ.Name = "cocTIPNIZ"
        Me.cocTIPNIZ.OptionsColumn.AllowEdit = False
        Me.cocTIPNIZ.OptionsColumn.AllowFocus = False
        Me.cocTIPNIZ.Visible = True
        Me.cocTIPNIZ.VisibleIndex = 5
        '
        'cocTIPFLAG
        '
        Me.cocTIPFLAG.Caption = "GridColumn7"
        Me.cocTIPFLAG.FieldName = "TIPFLAG"
        Me.cocTIPFLAG.Name = "cocTIPFLAG"
        Me.cocTIPFLAG.OptionsColumn.AllowEdit = False
        Me.cocTIPFLAG.OptionsColumn.AllowFocus = False
        Me.cocTIPFLAG.Visible = True
        Me.cocTIPFLAG.VisibleIndex = 6
        '
        'cocKATNIZ
        '
        Me.cocKATNIZ.Caption = "GridColumn8"
        Me.cocKATNIZ.FieldName = "KATNIZ"
        Me.cocKATNIZ.Name = "cocKATNIZ"
        Me.cocKATNIZ.OptionsColumn.AllowEdit = False
        Me.cocKATNIZ.OptionsColumn.AllowFocus = False
        Me.cocKATNIZ.Visible = True
        Me.cocKATNIZ.VisibleIndex = 7
        '
        'cocKATFLAG
        '
        Me.cocKATFLAG.Caption = "GridColumn9"
        Me.cocKATFLAG.FieldName = "KATFLAG"
        Me.cocKATFLAG.Name = "cocKATFLAG"
        Me.cocKATFLAG.OptionsColumn.AllowEdit = False
        Me.cocKATFLAG.OptionsColumn.AllowFocus = False
        Me.cocKATFLAG.Visible = True
        Me.cocKATFLAG.VisibleIndex = 8
        '
        'ExtraPrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.PNL)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.cboDatum)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "ExtraPrintForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ExtraPrintForm"
        CType(Me.cboDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PNL.ResumeLayout(False)
        Me.PNL.PerformLayout()
        CType(Me.gboPosjete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboPosjeteView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaPopustIZNOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopustPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboUsluga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gboUslugaView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_POSS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ODDAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DODAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_SUBJECT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSE_CIJENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSE_FREQ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSE_UCJENI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSE_KOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSE_VAUCHER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_POSS_STATUSSTAVKE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents col_SOB_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents colPOSE_POPUST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSE_CIJENAPOPUST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSE_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PNL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblUsluga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gboUsluga As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents gboUslugaView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cocVM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocDM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocGRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocTIPNIZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocTIPFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocKATNIZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cocKATFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seKol As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblCijena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijena As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePopustPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceCijenaPopustIZNOS As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPopustPos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblBoravak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gboPosjete As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents gboPosjeteView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
End Class
