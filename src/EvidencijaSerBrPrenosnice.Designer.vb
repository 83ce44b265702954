<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EvidencijaSerBrPrenosnice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EvidencijaSerBrPrenosnice))
        Me.GCSta = New DevExpress.XtraGrid.GridControl()
        Me.GVSta = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_GRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ULAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CARINSKATARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSerBr1 = New DevExpress.XtraGrid.GridControl()
        Me.gvSerBr1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSB_SERBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_GARANCIJAMJESECI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_STANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_RMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_CT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCSerBr2 = New DevExpress.XtraGrid.GridControl()
        Me.gvSerBr2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSB_SERBR2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_GARANCIJAMJESECI2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_STANJE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_STAID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_SIFRA2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_CT2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSB_ROK2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.deRokTrajanja = New DevExpress.XtraEditors.DateEdit()
        Me.lblUCD = New DevExpress.XtraEditors.LabelControl()
        Me.btnSerBrPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSerBrVrati = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSerBrGarancija = New DevExpress.XtraEditors.TextEdit()
        Me.lblSerBrGarancija = New DevExpress.XtraEditors.LabelControl()
        Me.ceSerBrKol = New DevExpress.XtraEditors.CalcEdit()
        Me.lblSerBrKol = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerBrSerijski = New DevExpress.XtraEditors.TextEdit()
        Me.lblSerBrSerijski = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSerBr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSerBr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCSerBr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSerBr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBrGarancija.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSerBrKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBrSerijski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.Location = New System.Drawing.Point(12, 12)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(819, 266)
        Me.GCSta.TabIndex = 0
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'GVSta
        '
        Me.GVSta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMS_ID, Me.colRMS_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colART_GRUPA, Me.colRMS_ULAZ, Me.colRMS_IZLAZ, Me.colVS, Me.colAGP_NAZIV, Me.colART_CARINSKATARIFA, Me.colRMS_ID2})
        Me.GVSta.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVSta.GridControl = Me.GCSta
        Me.GVSta.Name = "GVSta"
        Me.GVSta.OptionsBehavior.Editable = False
        Me.GVSta.OptionsBehavior.ReadOnly = True
        Me.GVSta.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVSta.OptionsLayout.StoreAllOptions = True
        Me.GVSta.OptionsLayout.StoreAppearance = True
        Me.GVSta.OptionsNavigation.UseTabKey = False
        Me.GVSta.OptionsView.ShowAutoFilterRow = True
        Me.GVSta.OptionsView.ShowGroupPanel = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.Caption = "STAID"
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.Caption = "SIFRA"
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 131
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "KATBR"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "NAZIV"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 269
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "JM"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsColumn.FixedWidth = True
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 2
        Me.colART_JM.Width = 50
        '
        'colART_GRUPA
        '
        Me.colART_GRUPA.Caption = "GRUPA"
        Me.colART_GRUPA.FieldName = "ART_GRUPA"
        Me.colART_GRUPA.Name = "colART_GRUPA"
        Me.colART_GRUPA.OptionsColumn.AllowEdit = False
        Me.colART_GRUPA.OptionsColumn.AllowFocus = False
        Me.colART_GRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_GRUPA.Width = 45
        '
        'colRMS_ULAZ
        '
        Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
        Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
        Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_ULAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_ULAZ.Visible = True
        Me.colRMS_ULAZ.VisibleIndex = 3
        Me.colRMS_ULAZ.Width = 106
        '
        'colRMS_IZLAZ
        '
        Me.colRMS_IZLAZ.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.colRMS_IZLAZ.Name = "colRMS_IZLAZ"
        Me.colRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 4
        Me.colRMS_IZLAZ.Width = 100
        '
        'colVS
        '
        Me.colVS.Caption = "VS"
        Me.colVS.FieldName = "VS"
        Me.colVS.Name = "colVS"
        Me.colVS.OptionsColumn.AllowEdit = False
        Me.colVS.OptionsColumn.AllowFocus = False
        Me.colVS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colART_CARINSKATARIFA
        '
        Me.colART_CARINSKATARIFA.FieldName = "ART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.Name = "colART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowEdit = False
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowFocus = False
        Me.colART_CARINSKATARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_CARINSKATARIFA.Width = 145
        '
        'colRMS_ID2
        '
        Me.colRMS_ID2.FieldName = "RMS_ID2"
        Me.colRMS_ID2.Name = "colRMS_ID2"
        Me.colRMS_ID2.OptionsColumn.AllowEdit = False
        Me.colRMS_ID2.OptionsColumn.AllowFocus = False
        Me.colRMS_ID2.OptionsColumn.ShowInCustomizationForm = False
        '
        'GCSerBr1
        '
        Me.GCSerBr1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCSerBr1.Location = New System.Drawing.Point(12, 284)
        Me.GCSerBr1.MainView = Me.gvSerBr1
        Me.GCSerBr1.Name = "GCSerBr1"
        Me.GCSerBr1.Size = New System.Drawing.Size(322, 204)
        Me.GCSerBr1.TabIndex = 1
        Me.GCSerBr1.TabStop = False
        Me.GCSerBr1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSerBr1})
        '
        'gvSerBr1
        '
        Me.gvSerBr1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSB_SERBR, Me.colSB_GARANCIJAMJESECI, Me.colSB_STANJE, Me.colSB_RMS_SIFRA, Me.colSB_CT, Me.colSB_ROK})
        Me.gvSerBr1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvSerBr1.GridControl = Me.GCSerBr1
        Me.gvSerBr1.Name = "gvSerBr1"
        Me.gvSerBr1.OptionsBehavior.Editable = False
        Me.gvSerBr1.OptionsBehavior.ReadOnly = True
        Me.gvSerBr1.OptionsCustomization.AllowColumnMoving = False
        Me.gvSerBr1.OptionsCustomization.AllowFilter = False
        Me.gvSerBr1.OptionsCustomization.AllowGroup = False
        Me.gvSerBr1.OptionsLayout.StoreAllOptions = True
        Me.gvSerBr1.OptionsLayout.StoreAppearance = True
        Me.gvSerBr1.OptionsNavigation.UseTabKey = False
        Me.gvSerBr1.OptionsView.ShowGroupPanel = False
        Me.gvSerBr1.OptionsView.ShowIndicator = False
        Me.gvSerBr1.OptionsView.ShowViewCaption = True
        Me.gvSerBr1.ViewCaption = "ulaZi"
        '
        'colSB_SERBR
        '
        Me.colSB_SERBR.FieldName = "SB_SERBR"
        Me.colSB_SERBR.Name = "colSB_SERBR"
        Me.colSB_SERBR.OptionsColumn.AllowEdit = False
        Me.colSB_SERBR.OptionsColumn.AllowFocus = False
        Me.colSB_SERBR.OptionsColumn.AllowShowHide = False
        Me.colSB_SERBR.Visible = True
        Me.colSB_SERBR.VisibleIndex = 0
        Me.colSB_SERBR.Width = 107
        '
        'colSB_GARANCIJAMJESECI
        '
        Me.colSB_GARANCIJAMJESECI.AppearanceHeader.Options.UseTextOptions = True
        Me.colSB_GARANCIJAMJESECI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSB_GARANCIJAMJESECI.DisplayFormat.FormatString = "n0"
        Me.colSB_GARANCIJAMJESECI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSB_GARANCIJAMJESECI.FieldName = "SB_GARANCIJAMJESECI"
        Me.colSB_GARANCIJAMJESECI.Name = "colSB_GARANCIJAMJESECI"
        Me.colSB_GARANCIJAMJESECI.OptionsColumn.AllowEdit = False
        Me.colSB_GARANCIJAMJESECI.OptionsColumn.AllowFocus = False
        Me.colSB_GARANCIJAMJESECI.OptionsColumn.AllowShowHide = False
        Me.colSB_GARANCIJAMJESECI.Visible = True
        Me.colSB_GARANCIJAMJESECI.VisibleIndex = 1
        Me.colSB_GARANCIJAMJESECI.Width = 83
        '
        'colSB_STANJE
        '
        Me.colSB_STANJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSB_STANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSB_STANJE.DisplayFormat.FormatString = "n2"
        Me.colSB_STANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSB_STANJE.FieldName = "SB_STANJE"
        Me.colSB_STANJE.Name = "colSB_STANJE"
        Me.colSB_STANJE.OptionsColumn.AllowEdit = False
        Me.colSB_STANJE.OptionsColumn.AllowFocus = False
        Me.colSB_STANJE.OptionsColumn.AllowShowHide = False
        Me.colSB_STANJE.Visible = True
        Me.colSB_STANJE.VisibleIndex = 2
        Me.colSB_STANJE.Width = 87
        '
        'colSB_RMS_SIFRA
        '
        Me.colSB_RMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colSB_RMS_SIFRA.Name = "colSB_RMS_SIFRA"
        Me.colSB_RMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colSB_RMS_SIFRA.OptionsColumn.AllowFocus = False
        '
        'colSB_CT
        '
        Me.colSB_CT.FieldName = "SB_CT"
        Me.colSB_CT.Name = "colSB_CT"
        Me.colSB_CT.OptionsColumn.AllowEdit = False
        Me.colSB_CT.OptionsColumn.AllowFocus = False
        '
        'colSB_ROK
        '
        Me.colSB_ROK.FieldName = "SB_ROK"
        Me.colSB_ROK.Name = "colSB_ROK"
        Me.colSB_ROK.OptionsColumn.AllowEdit = False
        Me.colSB_ROK.OptionsColumn.AllowFocus = False
        '
        'GCSerBr2
        '
        Me.GCSerBr2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSerBr2.Location = New System.Drawing.Point(483, 284)
        Me.GCSerBr2.MainView = Me.gvSerBr2
        Me.GCSerBr2.Name = "GCSerBr2"
        Me.GCSerBr2.Size = New System.Drawing.Size(348, 204)
        Me.GCSerBr2.TabIndex = 2
        Me.GCSerBr2.TabStop = False
        Me.GCSerBr2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSerBr2})
        '
        'gvSerBr2
        '
        Me.gvSerBr2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSB_SERBR2, Me.colSB_GARANCIJAMJESECI2, Me.colSB_STANJE2, Me.colSB_STAID, Me.colSB_SIFRA2, Me.colSB_ID, Me.colSB_CT2, Me.colSB_ROK2})
        Me.gvSerBr2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvSerBr2.GridControl = Me.GCSerBr2
        Me.gvSerBr2.Name = "gvSerBr2"
        Me.gvSerBr2.OptionsBehavior.Editable = False
        Me.gvSerBr2.OptionsBehavior.ReadOnly = True
        Me.gvSerBr2.OptionsCustomization.AllowColumnMoving = False
        Me.gvSerBr2.OptionsCustomization.AllowFilter = False
        Me.gvSerBr2.OptionsCustomization.AllowGroup = False
        Me.gvSerBr2.OptionsLayout.StoreAllOptions = True
        Me.gvSerBr2.OptionsLayout.StoreAppearance = True
        Me.gvSerBr2.OptionsNavigation.UseTabKey = False
        Me.gvSerBr2.OptionsView.ShowGroupPanel = False
        Me.gvSerBr2.OptionsView.ShowIndicator = False
        Me.gvSerBr2.OptionsView.ShowViewCaption = True
        Me.gvSerBr2.ViewCaption = "iZlaZi"
        '
        'colSB_SERBR2
        '
        Me.colSB_SERBR2.FieldName = "SB_SERBR"
        Me.colSB_SERBR2.Name = "colSB_SERBR2"
        Me.colSB_SERBR2.OptionsColumn.AllowEdit = False
        Me.colSB_SERBR2.OptionsColumn.AllowFocus = False
        Me.colSB_SERBR2.Visible = True
        Me.colSB_SERBR2.VisibleIndex = 0
        Me.colSB_SERBR2.Width = 107
        '
        'colSB_GARANCIJAMJESECI2
        '
        Me.colSB_GARANCIJAMJESECI2.AppearanceHeader.Options.UseTextOptions = True
        Me.colSB_GARANCIJAMJESECI2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSB_GARANCIJAMJESECI2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSB_GARANCIJAMJESECI2.FieldName = "SB_GARANCIJAMJESECI"
        Me.colSB_GARANCIJAMJESECI2.Name = "colSB_GARANCIJAMJESECI2"
        Me.colSB_GARANCIJAMJESECI2.OptionsColumn.AllowEdit = False
        Me.colSB_GARANCIJAMJESECI2.OptionsColumn.AllowFocus = False
        Me.colSB_GARANCIJAMJESECI2.Visible = True
        Me.colSB_GARANCIJAMJESECI2.VisibleIndex = 1
        Me.colSB_GARANCIJAMJESECI2.Width = 83
        '
        'colSB_STANJE2
        '
        Me.colSB_STANJE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colSB_STANJE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSB_STANJE2.DisplayFormat.FormatString = "n2"
        Me.colSB_STANJE2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSB_STANJE2.FieldName = "SB_STANJE"
        Me.colSB_STANJE2.Name = "colSB_STANJE2"
        Me.colSB_STANJE2.OptionsColumn.AllowEdit = False
        Me.colSB_STANJE2.OptionsColumn.AllowFocus = False
        Me.colSB_STANJE2.Visible = True
        Me.colSB_STANJE2.VisibleIndex = 2
        Me.colSB_STANJE2.Width = 87
        '
        'colSB_STAID
        '
        Me.colSB_STAID.FieldName = "SB_STAID"
        Me.colSB_STAID.Name = "colSB_STAID"
        Me.colSB_STAID.OptionsColumn.AllowEdit = False
        Me.colSB_STAID.OptionsColumn.AllowFocus = False
        '
        'colSB_SIFRA2
        '
        Me.colSB_SIFRA2.FieldName = "SB_SIFRA"
        Me.colSB_SIFRA2.Name = "colSB_SIFRA2"
        Me.colSB_SIFRA2.OptionsColumn.AllowEdit = False
        Me.colSB_SIFRA2.OptionsColumn.AllowFocus = False
        '
        'colSB_ID
        '
        Me.colSB_ID.FieldName = "SB_ID"
        Me.colSB_ID.Name = "colSB_ID"
        Me.colSB_ID.OptionsColumn.AllowEdit = False
        Me.colSB_ID.OptionsColumn.AllowFocus = False
        '
        'colSB_CT2
        '
        Me.colSB_CT2.FieldName = "SB_CT"
        Me.colSB_CT2.Name = "colSB_CT2"
        Me.colSB_CT2.OptionsColumn.AllowEdit = False
        Me.colSB_CT2.OptionsColumn.AllowFocus = False
        '
        'colSB_ROK2
        '
        Me.colSB_ROK2.FieldName = "SB_ROK"
        Me.colSB_ROK2.Name = "colSB_ROK2"
        Me.colSB_ROK2.OptionsColumn.AllowEdit = False
        Me.colSB_ROK2.OptionsColumn.AllowFocus = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 494)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 20
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.Location = New System.Drawing.Point(719, 494)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 34)
        Me.btnSnimi.TabIndex = 19
        Me.btnSnimi.Text = "snimi"
        '
        'deRokTrajanja
        '
        Me.deRokTrajanja.EditValue = Nothing
        Me.deRokTrajanja.EnterMoveNextControl = True
        Me.deRokTrajanja.Location = New System.Drawing.Point(381, 508)
        Me.deRokTrajanja.Name = "deRokTrajanja"
        Me.deRokTrajanja.Properties.Appearance.Options.UseTextOptions = True
        Me.deRokTrajanja.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deRokTrajanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRokTrajanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRokTrajanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRokTrajanja.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRokTrajanja.Properties.Mask.EditMask = ""
        Me.deRokTrajanja.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRokTrajanja.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deRokTrajanja.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 35, 0)
        Me.deRokTrajanja.Size = New System.Drawing.Size(110, 20)
        Me.deRokTrajanja.TabIndex = 28
        Me.deRokTrajanja.Visible = False
        '
        'lblUCD
        '
        Me.lblUCD.Location = New System.Drawing.Point(513, 491)
        Me.lblUCD.Name = "lblUCD"
        Me.lblUCD.Size = New System.Drawing.Size(31, 13)
        Me.lblUCD.TabIndex = 22
        Me.lblUCD.Text = "lblUCD"
        Me.lblUCD.Visible = False
        '
        'btnSerBrPrenesi
        '
        Me.btnSerBrPrenesi.ImageOptions.Image = CType(resources.GetObject("btnSerBrPrenesi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSerBrPrenesi.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSerBrPrenesi.Location = New System.Drawing.Point(437, 445)
        Me.btnSerBrPrenesi.Name = "btnSerBrPrenesi"
        Me.btnSerBrPrenesi.Size = New System.Drawing.Size(26, 26)
        Me.btnSerBrPrenesi.TabIndex = 30
        '
        'btnSerBrVrati
        '
        Me.btnSerBrVrati.ImageOptions.Image = CType(resources.GetObject("btnSerBrVrati.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSerBrVrati.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSerBrVrati.Location = New System.Drawing.Point(353, 445)
        Me.btnSerBrVrati.Name = "btnSerBrVrati"
        Me.btnSerBrVrati.Size = New System.Drawing.Size(26, 26)
        Me.btnSerBrVrati.TabIndex = 29
        Me.btnSerBrVrati.TabStop = False
        '
        'txtSerBrGarancija
        '
        Me.txtSerBrGarancija.EnterMoveNextControl = True
        Me.txtSerBrGarancija.Location = New System.Drawing.Point(353, 410)
        Me.txtSerBrGarancija.Name = "txtSerBrGarancija"
        Me.txtSerBrGarancija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBrGarancija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBrGarancija.Size = New System.Drawing.Size(110, 20)
        Me.txtSerBrGarancija.TabIndex = 28
        '
        'lblSerBrGarancija
        '
        Me.lblSerBrGarancija.Location = New System.Drawing.Point(353, 391)
        Me.lblSerBrGarancija.Name = "lblSerBrGarancija"
        Me.lblSerBrGarancija.Size = New System.Drawing.Size(81, 13)
        Me.lblSerBrGarancija.TabIndex = 27
        Me.lblSerBrGarancija.Text = "lblSerBrGarancija"
        '
        'ceSerBrKol
        '
        Me.ceSerBrKol.EnterMoveNextControl = True
        Me.ceSerBrKol.Location = New System.Drawing.Point(353, 362)
        Me.ceSerBrKol.Name = "ceSerBrKol"
        Me.ceSerBrKol.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceSerBrKol.Properties.Appearance.Options.UseFont = True
        Me.ceSerBrKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceSerBrKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceSerBrKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceSerBrKol.Properties.DisplayFormat.FormatString = "n0"
        Me.ceSerBrKol.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSerBrKol.Properties.EditFormat.FormatString = "n0"
        Me.ceSerBrKol.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSerBrKol.Properties.Mask.EditMask = "n0"
        Me.ceSerBrKol.Properties.Precision = 0
        Me.ceSerBrKol.Size = New System.Drawing.Size(110, 20)
        Me.ceSerBrKol.TabIndex = 26
        '
        'lblSerBrKol
        '
        Me.lblSerBrKol.Location = New System.Drawing.Point(353, 343)
        Me.lblSerBrKol.Name = "lblSerBrKol"
        Me.lblSerBrKol.Size = New System.Drawing.Size(50, 13)
        Me.lblSerBrKol.TabIndex = 25
        Me.lblSerBrKol.Text = "lblSerBrKol"
        '
        'txtSerBrSerijski
        '
        Me.txtSerBrSerijski.EnterMoveNextControl = True
        Me.txtSerBrSerijski.Location = New System.Drawing.Point(353, 309)
        Me.txtSerBrSerijski.Name = "txtSerBrSerijski"
        Me.txtSerBrSerijski.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBrSerijski.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBrSerijski.Size = New System.Drawing.Size(110, 20)
        Me.txtSerBrSerijski.TabIndex = 24
        '
        'lblSerBrSerijski
        '
        Me.lblSerBrSerijski.Location = New System.Drawing.Point(353, 290)
        Me.lblSerBrSerijski.Name = "lblSerBrSerijski"
        Me.lblSerBrSerijski.Size = New System.Drawing.Size(69, 13)
        Me.lblSerBrSerijski.TabIndex = 23
        Me.lblSerBrSerijski.Text = "lblSerBrSerijski"
        '
        'EvidencijaSerBrPrenosnice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(843, 540)
        Me.Controls.Add(Me.btnSerBrPrenesi)
        Me.Controls.Add(Me.btnSerBrVrati)
        Me.Controls.Add(Me.txtSerBrGarancija)
        Me.Controls.Add(Me.lblSerBrGarancija)
        Me.Controls.Add(Me.ceSerBrKol)
        Me.Controls.Add(Me.lblSerBrKol)
        Me.Controls.Add(Me.txtSerBrSerijski)
        Me.Controls.Add(Me.lblSerBrSerijski)
        Me.Controls.Add(Me.deRokTrajanja)
        Me.Controls.Add(Me.lblUCD)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCSerBr2)
        Me.Controls.Add(Me.GCSerBr1)
        Me.Controls.Add(Me.GCSta)
        Me.IconOptions.Icon = CType(resources.GetObject("EvidencijaSerBrPrenosnice.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 540)
        Me.Name = "EvidencijaSerBrPrenosnice"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EvidencijaSerBrPrenosnice"
        CType(Me.GCSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVSta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSerBr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSerBr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCSerBr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSerBr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBrGarancija.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSerBrKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBrSerijski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_CARINSKATARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSerBr1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSerBr1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSB_SERBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_GARANCIJAMJESECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_STANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_RMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_CT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSerBr2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSerBr2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSB_SERBR2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_GARANCIJAMJESECI2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_STANJE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_STAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_SIFRA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_CT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSB_ROK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deRokTrajanja As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblUCD As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSerBrPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSerBrVrati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSerBrGarancija As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerBrGarancija As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSerBrKol As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblSerBrKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerBrSerijski As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerBrSerijski As DevExpress.XtraEditors.LabelControl
End Class
