<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AL_KontrolaRMGK2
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
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.GVGK = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGKM_KONTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DUGUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_POTRAZUJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCGK = New DevExpress.XtraGrid.GridControl()
        Me.GCRM = New DevExpress.XtraGrid.GridControl()
        Me.GVRM = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_NALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colULAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_VN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DATNALOG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_DPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZNV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colULAZPMV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGKM_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_KNJIZENO = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GVGK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVRM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GVGK
        '
        Me.GVGK.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGKM_KONTO, Me.colGKM_PARTNER, Me.colGKM_VN, Me.colGKM_NALOG, Me.colGKM_DATNALOG, Me.colGKM_DOK, Me.colGKM_DUGUJE, Me.colGKM_POTRAZUJE, Me.colGKM_OPIS, Me.colGKM_DPO, Me.colGKM_OBRJED, Me.colGKM_KNJIZENO})
        Me.GVGK.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVGK.GridControl = Me.GCGK
        Me.GVGK.Name = "GVGK"
        Me.GVGK.OptionsLayout.StoreAllOptions = True
        Me.GVGK.OptionsLayout.StoreAppearance = True
        Me.GVGK.OptionsNavigation.UseTabKey = False
        Me.GVGK.OptionsView.ShowFooter = True
        Me.GVGK.OptionsView.ShowGroupPanel = False
        Me.GVGK.OptionsView.ShowIndicator = False
        '
        'colGKM_KONTO
        '
        Me.colGKM_KONTO.Caption = "Konto"
        Me.colGKM_KONTO.FieldName = "GKM_KONTO"
        Me.colGKM_KONTO.Name = "colGKM_KONTO"
        Me.colGKM_KONTO.OptionsColumn.AllowEdit = False
        Me.colGKM_KONTO.OptionsColumn.AllowFocus = False
        Me.colGKM_KONTO.Visible = True
        Me.colGKM_KONTO.VisibleIndex = 0
        '
        'colGKM_PARTNER
        '
        Me.colGKM_PARTNER.Caption = "Partner"
        Me.colGKM_PARTNER.FieldName = "GKM_PARTNER"
        Me.colGKM_PARTNER.Name = "colGKM_PARTNER"
        Me.colGKM_PARTNER.OptionsColumn.AllowEdit = False
        Me.colGKM_PARTNER.OptionsColumn.AllowFocus = False
        Me.colGKM_PARTNER.Visible = True
        Me.colGKM_PARTNER.VisibleIndex = 1
        '
        'colGKM_DUGUJE
        '
        Me.colGKM_DUGUJE.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_DUGUJE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_DUGUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_DUGUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_DUGUJE.Caption = "Duguje"
        Me.colGKM_DUGUJE.DisplayFormat.FormatString = "n2"
        Me.colGKM_DUGUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_DUGUJE.FieldName = "GKM_DUGUJE"
        Me.colGKM_DUGUJE.Name = "colGKM_DUGUJE"
        Me.colGKM_DUGUJE.OptionsColumn.AllowEdit = False
        Me.colGKM_DUGUJE.OptionsColumn.AllowFocus = False
        Me.colGKM_DUGUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_DUGUJE", "{0:n2}")})
        Me.colGKM_DUGUJE.Visible = True
        Me.colGKM_DUGUJE.VisibleIndex = 6
        '
        'colGKM_POTRAZUJE
        '
        Me.colGKM_POTRAZUJE.AppearanceCell.Options.UseTextOptions = True
        Me.colGKM_POTRAZUJE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_POTRAZUJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGKM_POTRAZUJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colGKM_POTRAZUJE.Caption = "Potražuje"
        Me.colGKM_POTRAZUJE.DisplayFormat.FormatString = "n2"
        Me.colGKM_POTRAZUJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colGKM_POTRAZUJE.FieldName = "GKM_POTRAZUJE"
        Me.colGKM_POTRAZUJE.Name = "colGKM_POTRAZUJE"
        Me.colGKM_POTRAZUJE.OptionsColumn.AllowEdit = False
        Me.colGKM_POTRAZUJE.OptionsColumn.AllowFocus = False
        Me.colGKM_POTRAZUJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GKM_POTRAZUJE", "{0:n2}")})
        Me.colGKM_POTRAZUJE.Visible = True
        Me.colGKM_POTRAZUJE.VisibleIndex = 7
        '
        'colGKM_NALOG
        '
        Me.colGKM_NALOG.Caption = "Nalog"
        Me.colGKM_NALOG.FieldName = "GKM_NALOG"
        Me.colGKM_NALOG.Name = "colGKM_NALOG"
        Me.colGKM_NALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_NALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_NALOG.Visible = True
        Me.colGKM_NALOG.VisibleIndex = 3
        '
        'colGKM_DOK
        '
        Me.colGKM_DOK.Caption = "Dokument"
        Me.colGKM_DOK.FieldName = "GKM_DOK"
        Me.colGKM_DOK.Name = "colGKM_DOK"
        Me.colGKM_DOK.OptionsColumn.AllowEdit = False
        Me.colGKM_DOK.OptionsColumn.AllowFocus = False
        Me.colGKM_DOK.Visible = True
        Me.colGKM_DOK.VisibleIndex = 5
        '
        'GCGK
        '
        Me.GCGK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCGK.Location = New System.Drawing.Point(12, 21)
        Me.GCGK.MainView = Me.GVGK
        Me.GCGK.Name = "GCGK"
        Me.GCGK.Size = New System.Drawing.Size(1142, 294)
        Me.GCGK.TabIndex = 20
        Me.GCGK.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVGK})
        '
        'GCRM
        '
        Me.GCRM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCRM.Location = New System.Drawing.Point(12, 321)
        Me.GCRM.MainView = Me.GVRM
        Me.GCRM.Name = "GCRM"
        Me.GCRM.Size = New System.Drawing.Size(1142, 318)
        Me.GCRM.TabIndex = 21
        Me.GCRM.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVRM})
        '
        'GVRM
        '
        Me.GVRM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_SKLADISTE, Me.colRMZ_PARTNER, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_VD, Me.colULAZNV, Me.colIZLAZNV, Me.colULAZPMV, Me.colIZLAZMPV, Me.colRMZ_KNJIZENO})
        Me.GVRM.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVRM.GridControl = Me.GCRM
        Me.GVRM.Name = "GVRM"
        Me.GVRM.OptionsLayout.StoreAllOptions = True
        Me.GVRM.OptionsLayout.StoreAppearance = True
        Me.GVRM.OptionsNavigation.UseTabKey = False
        Me.GVRM.OptionsView.ShowFooter = True
        Me.GVRM.OptionsView.ShowGroupPanel = False
        Me.GVRM.OptionsView.ShowIndicator = False
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.Caption = "VN"
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.Visible = True
        Me.colRMZ_VN.VisibleIndex = 2
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.Caption = "Nalog"
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.Visible = True
        Me.colRMZ_NALOG.VisibleIndex = 3
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DATNALOG.Caption = "Datum naloga"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.Visible = True
        Me.colRMZ_DATNALOG.VisibleIndex = 4
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DOK.Caption = "Dokument"
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 5
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_DATDOK.Caption = "Datum Dokumenta"
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 6
        '
        'colULAZNV
        '
        Me.colULAZNV.AppearanceCell.Options.UseTextOptions = True
        Me.colULAZNV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colULAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZNV.Caption = "Ulaz NV"
        Me.colULAZNV.DisplayFormat.FormatString = "n2"
        Me.colULAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colULAZNV.FieldName = "ULAZNV"
        Me.colULAZNV.Name = "colULAZNV"
        Me.colULAZNV.OptionsColumn.AllowEdit = False
        Me.colULAZNV.OptionsColumn.AllowFocus = False
        Me.colULAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ULAZNV", "{0:n2}")})
        Me.colULAZNV.Visible = True
        Me.colULAZNV.VisibleIndex = 8
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "VD"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.Visible = True
        Me.colRMZ_VD.VisibleIndex = 7
        '
        'colGKM_VN
        '
        Me.colGKM_VN.Caption = "VN"
        Me.colGKM_VN.FieldName = "GKM_VN"
        Me.colGKM_VN.Name = "colGKM_VN"
        Me.colGKM_VN.OptionsColumn.AllowEdit = False
        Me.colGKM_VN.OptionsColumn.AllowFocus = False
        Me.colGKM_VN.Visible = True
        Me.colGKM_VN.VisibleIndex = 2
        '
        'colGKM_DATNALOG
        '
        Me.colGKM_DATNALOG.Caption = "Datum naloga"
        Me.colGKM_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colGKM_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colGKM_DATNALOG.FieldName = "GKM_DATNALOG"
        Me.colGKM_DATNALOG.Name = "colGKM_DATNALOG"
        Me.colGKM_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colGKM_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colGKM_DATNALOG.Visible = True
        Me.colGKM_DATNALOG.VisibleIndex = 4
        '
        'colGKM_OPIS
        '
        Me.colGKM_OPIS.Caption = "Opis"
        Me.colGKM_OPIS.FieldName = "GKM_OPIS"
        Me.colGKM_OPIS.Name = "colGKM_OPIS"
        Me.colGKM_OPIS.OptionsColumn.AllowEdit = False
        Me.colGKM_OPIS.OptionsColumn.AllowFocus = False
        Me.colGKM_OPIS.Visible = True
        Me.colGKM_OPIS.VisibleIndex = 8
        '
        'colGKM_DPO
        '
        Me.colGKM_DPO.Caption = "DPO/DVO"
        Me.colGKM_DPO.DisplayFormat.FormatString = "d"
        Me.colGKM_DPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colGKM_DPO.FieldName = "GKM_DPO"
        Me.colGKM_DPO.Name = "colGKM_DPO"
        Me.colGKM_DPO.OptionsColumn.AllowEdit = False
        Me.colGKM_DPO.OptionsColumn.AllowFocus = False
        Me.colGKM_DPO.Visible = True
        Me.colGKM_DPO.VisibleIndex = 9
        '
        'colGKM_OBRJED
        '
        Me.colGKM_OBRJED.Caption = "ObrJed"
        Me.colGKM_OBRJED.FieldName = "GKM_OBRJED"
        Me.colGKM_OBRJED.Name = "colGKM_OBRJED"
        Me.colGKM_OBRJED.OptionsColumn.AllowEdit = False
        Me.colGKM_OBRJED.OptionsColumn.AllowFocus = False
        Me.colGKM_OBRJED.Visible = True
        Me.colGKM_OBRJED.VisibleIndex = 10
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.Caption = "Skladište"
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.Visible = True
        Me.colRMZ_SKLADISTE.VisibleIndex = 0
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.Caption = "Partner"
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 1
        '
        'colIZLAZNV
        '
        Me.colIZLAZNV.AppearanceCell.Options.UseTextOptions = True
        Me.colIZLAZNV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZNV.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZNV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZNV.Caption = "Izlaz NV"
        Me.colIZLAZNV.DisplayFormat.FormatString = "n2"
        Me.colIZLAZNV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZNV.FieldName = "IZLAZNV"
        Me.colIZLAZNV.Name = "colIZLAZNV"
        Me.colIZLAZNV.OptionsColumn.AllowEdit = False
        Me.colIZLAZNV.OptionsColumn.AllowFocus = False
        Me.colIZLAZNV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZLAZNV", "{0:n2}")})
        Me.colIZLAZNV.Visible = True
        Me.colIZLAZNV.VisibleIndex = 9
        '
        'colULAZPMV
        '
        Me.colULAZPMV.AppearanceCell.Options.UseTextOptions = True
        Me.colULAZPMV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZPMV.AppearanceHeader.Options.UseTextOptions = True
        Me.colULAZPMV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colULAZPMV.Caption = "Ulaz MPV"
        Me.colULAZPMV.DisplayFormat.FormatString = "n2"
        Me.colULAZPMV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colULAZPMV.FieldName = "ULAZMPV"
        Me.colULAZPMV.Name = "colULAZPMV"
        Me.colULAZPMV.OptionsColumn.AllowEdit = False
        Me.colULAZPMV.OptionsColumn.AllowFocus = False
        Me.colULAZPMV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ULAZMPV", "{0:n2}")})
        Me.colULAZPMV.Visible = True
        Me.colULAZPMV.VisibleIndex = 10
        '
        'colIZLAZMPV
        '
        Me.colIZLAZMPV.AppearanceCell.Options.UseTextOptions = True
        Me.colIZLAZMPV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZMPV.Caption = "Izlaz MPV"
        Me.colIZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colIZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZMPV.FieldName = "IZLAZMPV"
        Me.colIZLAZMPV.Name = "colIZLAZMPV"
        Me.colIZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colIZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colIZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "IZLAZMPV", "{0:n2}")})
        Me.colIZLAZMPV.Visible = True
        Me.colIZLAZMPV.VisibleIndex = 11
        '
        'colGKM_KNJIZENO
        '
        Me.colGKM_KNJIZENO.Caption = "Knjiženo"
        Me.colGKM_KNJIZENO.FieldName = "GKM_KNJIZENO"
        Me.colGKM_KNJIZENO.Name = "colGKM_KNJIZENO"
        Me.colGKM_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colGKM_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colGKM_KNJIZENO.Visible = True
        Me.colGKM_KNJIZENO.VisibleIndex = 11
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.Caption = "Knjiženo"
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.Visible = True
        Me.colRMZ_KNJIZENO.VisibleIndex = 12
        '
        'AL_KontrolaRMGK2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1166, 651)
        Me.Controls.Add(Me.GCRM)
        Me.Controls.Add(Me.GCGK)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AL_KontrolaRMGK2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AL_KontrolaRMGK2"
        CType(Me.GVGK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVRM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GVGK As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGKM_KONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DUGUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_POTRAZUJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCGK As DevExpress.XtraGrid.GridControl
    Friend WithEvents GCRM As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVRM As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colULAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_DPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZLAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colULAZPMV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZLAZMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGKM_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
End Class
