Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureWizardStavki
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureWizardStavki))
        Me.GCUvoznik = New DevExpress.XtraGrid.GridControl
        Me.GVUvoznik = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colUvoznikFlag = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUvoznikID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUvoznikNaziv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUvoznikPLU = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GCBrend = New DevExpress.XtraGrid.GridControl
        Me.GVBrend = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_ART_BREND = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GCMarka = New DevExpress.XtraGrid.GridControl
        Me.GVMarka = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMarka_Flag = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_ART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GCGrupe = New DevExpress.XtraGrid.GridControl
        Me.GVGrupe = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col_Grupa_Flag = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_GrupaNaziv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_KategorijaNaziv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_GrupaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GCProizvodjaci = New DevExpress.XtraGrid.GridControl
        Me.GWProizvodjaci = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.col_Proizvodjac_Flag = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_ProizvodjacID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col_ProizvodjacNaziv = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colProizvodjacPLU = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit
        Me.GCRang = New DevExpress.XtraGrid.GridControl
        Me.GVRang = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ceSamoArtikliKojeJeKupovao = New DevExpress.XtraEditors.CheckEdit
        CType(Me.GCUvoznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVUvoznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCBrend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVBrend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVMarka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GWProizvodjaci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCRang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVRang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoArtikliKojeJeKupovao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCUvoznik
        '
        Me.GCUvoznik.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCUvoznik.Location = New System.Drawing.Point(407, 293)
        Me.GCUvoznik.MainView = Me.GVUvoznik
        Me.GCUvoznik.Name = "GCUvoznik"
        Me.GCUvoznik.Size = New System.Drawing.Size(389, 293)
        Me.GCUvoznik.TabIndex = 4
        Me.GCUvoznik.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVUvoznik})
        '
        'GVUvoznik
        '
        Me.GVUvoznik.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUvoznikFlag, Me.colUvoznikID, Me.colUvoznikNaziv, Me.colUvoznikPLU})
        Me.GVUvoznik.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVUvoznik.GridControl = Me.GCUvoznik
        Me.GVUvoznik.Name = "GVUvoznik"
        Me.GVUvoznik.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVUvoznik.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GVUvoznik.OptionsNavigation.UseTabKey = False
        Me.GVUvoznik.OptionsView.ShowAutoFilterRow = True
        Me.GVUvoznik.OptionsView.ShowGroupPanel = False
        Me.GVUvoznik.OptionsView.ShowIndicator = False
        Me.GVUvoznik.OptionsView.ShowViewCaption = True
        '
        'colUvoznikFlag
        '
        Me.colUvoznikFlag.Caption = "MyFlag"
        Me.colUvoznikFlag.FieldName = "MyFlag"
        Me.colUvoznikFlag.Name = "colUvoznikFlag"
        Me.colUvoznikFlag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.colUvoznikFlag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.colUvoznikFlag.OptionsColumn.FixedWidth = True
        Me.colUvoznikFlag.OptionsColumn.ShowCaption = False
        Me.colUvoznikFlag.Width = 40
        '
        'colUvoznikID
        '
        Me.colUvoznikID.FieldName = "P_SIFRA"
        Me.colUvoznikID.Name = "colUvoznikID"
        Me.colUvoznikID.OptionsColumn.AllowEdit = False
        Me.colUvoznikID.OptionsColumn.AllowFocus = False
        Me.colUvoznikID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.colUvoznikID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.colUvoznikID.OptionsColumn.FixedWidth = True
        Me.colUvoznikID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colUvoznikID.Visible = True
        Me.colUvoznikID.VisibleIndex = 0
        Me.colUvoznikID.Width = 110
        '
        'colUvoznikNaziv
        '
        Me.colUvoznikNaziv.FieldName = "P_NAZIV"
        Me.colUvoznikNaziv.Name = "colUvoznikNaziv"
        Me.colUvoznikNaziv.OptionsColumn.AllowEdit = False
        Me.colUvoznikNaziv.OptionsColumn.AllowFocus = False
        Me.colUvoznikNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.colUvoznikNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.colUvoznikNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colUvoznikNaziv.Visible = True
        Me.colUvoznikNaziv.VisibleIndex = 1
        Me.colUvoznikNaziv.Width = 277
        '
        'colUvoznikPLU
        '
        Me.colUvoznikPLU.FieldName = "P_PLUKASE"
        Me.colUvoznikPLU.Name = "colUvoznikPLU"
        Me.colUvoznikPLU.OptionsColumn.AllowEdit = False
        Me.colUvoznikPLU.OptionsColumn.AllowFocus = False
        Me.colUvoznikPLU.OptionsColumn.ShowInCustomizationForm = False
        Me.colUvoznikPLU.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'GCBrend
        '
        Me.GCBrend.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCBrend.Location = New System.Drawing.Point(12, 293)
        Me.GCBrend.MainView = Me.GVBrend
        Me.GCBrend.Name = "GCBrend"
        Me.GCBrend.Size = New System.Drawing.Size(389, 293)
        Me.GCBrend.TabIndex = 3
        Me.GCBrend.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVBrend})
        '
        'GVBrend
        '
        Me.GVBrend.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.col_ART_BREND})
        Me.GVBrend.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVBrend.GridControl = Me.GCBrend
        Me.GVBrend.Name = "GVBrend"
        Me.GVBrend.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVBrend.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GVBrend.OptionsNavigation.UseTabKey = False
        Me.GVBrend.OptionsView.ShowAutoFilterRow = True
        Me.GVBrend.OptionsView.ShowGroupPanel = False
        Me.GVBrend.OptionsView.ShowIndicator = False
        Me.GVBrend.OptionsView.ShowViewCaption = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "MyFlag"
        Me.GridColumn1.FieldName = "MyFlag"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.OptionsColumn.ShowCaption = False
        Me.GridColumn1.Width = 40
        '
        'col_ART_BREND
        '
        Me.col_ART_BREND.FieldName = "ART_BREND"
        Me.col_ART_BREND.Name = "col_ART_BREND"
        Me.col_ART_BREND.OptionsColumn.AllowEdit = False
        Me.col_ART_BREND.OptionsColumn.AllowFocus = False
        Me.col_ART_BREND.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.col_ART_BREND.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.col_ART_BREND.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ART_BREND.Visible = True
        Me.col_ART_BREND.VisibleIndex = 0
        '
        'GCMarka
        '
        Me.GCMarka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCMarka.Location = New System.Drawing.Point(802, 12)
        Me.GCMarka.MainView = Me.GVMarka
        Me.GCMarka.Name = "GCMarka"
        Me.GCMarka.Size = New System.Drawing.Size(341, 275)
        Me.GCMarka.TabIndex = 2
        Me.GCMarka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVMarka})
        '
        'GVMarka
        '
        Me.GVMarka.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMarka_Flag, Me.col_ART_MARKA})
        Me.GVMarka.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVMarka.GridControl = Me.GCMarka
        Me.GVMarka.Name = "GVMarka"
        Me.GVMarka.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVMarka.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GVMarka.OptionsNavigation.UseTabKey = False
        Me.GVMarka.OptionsView.ShowAutoFilterRow = True
        Me.GVMarka.OptionsView.ShowGroupPanel = False
        Me.GVMarka.OptionsView.ShowIndicator = False
        Me.GVMarka.OptionsView.ShowViewCaption = True
        '
        'colMarka_Flag
        '
        Me.colMarka_Flag.Caption = "MyFlag"
        Me.colMarka_Flag.FieldName = "MyFlag"
        Me.colMarka_Flag.Name = "colMarka_Flag"
        Me.colMarka_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.colMarka_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.colMarka_Flag.OptionsColumn.FixedWidth = True
        Me.colMarka_Flag.OptionsColumn.ShowCaption = False
        Me.colMarka_Flag.Width = 40
        '
        'col_ART_MARKA
        '
        Me.col_ART_MARKA.FieldName = "ART_MARKA"
        Me.col_ART_MARKA.Name = "col_ART_MARKA"
        Me.col_ART_MARKA.OptionsColumn.AllowEdit = False
        Me.col_ART_MARKA.OptionsColumn.AllowFocus = False
        Me.col_ART_MARKA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.col_ART_MARKA.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.col_ART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ART_MARKA.Visible = True
        Me.col_ART_MARKA.VisibleIndex = 0
        '
        'GCGrupe
        '
        Me.GCGrupe.Location = New System.Drawing.Point(407, 12)
        Me.GCGrupe.MainView = Me.GVGrupe
        Me.GCGrupe.Name = "GCGrupe"
        Me.GCGrupe.Size = New System.Drawing.Size(389, 275)
        Me.GCGrupe.TabIndex = 1
        Me.GCGrupe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVGrupe})
        '
        'GVGrupe
        '
        Me.GVGrupe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Grupa_Flag, Me.col_GrupaNaziv, Me.col_KategorijaNaziv, Me.col_GrupaID})
        Me.GVGrupe.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVGrupe.GridControl = Me.GCGrupe
        Me.GVGrupe.Name = "GVGrupe"
        Me.GVGrupe.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVGrupe.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GVGrupe.OptionsNavigation.UseTabKey = False
        Me.GVGrupe.OptionsView.ShowAutoFilterRow = True
        Me.GVGrupe.OptionsView.ShowGroupPanel = False
        Me.GVGrupe.OptionsView.ShowIndicator = False
        Me.GVGrupe.OptionsView.ShowViewCaption = True
        '
        'col_Grupa_Flag
        '
        Me.col_Grupa_Flag.Caption = "MyFlag"
        Me.col_Grupa_Flag.FieldName = "MyFlag"
        Me.col_Grupa_Flag.Name = "col_Grupa_Flag"
        Me.col_Grupa_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.col_Grupa_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.col_Grupa_Flag.OptionsColumn.FixedWidth = True
        Me.col_Grupa_Flag.OptionsColumn.ShowCaption = False
        Me.col_Grupa_Flag.Width = 40
        '
        'col_GrupaNaziv
        '
        Me.col_GrupaNaziv.FieldName = "AGP_NAZIV"
        Me.col_GrupaNaziv.Name = "col_GrupaNaziv"
        Me.col_GrupaNaziv.OptionsColumn.AllowEdit = False
        Me.col_GrupaNaziv.OptionsColumn.AllowFocus = False
        Me.col_GrupaNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.col_GrupaNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.col_GrupaNaziv.OptionsColumn.FixedWidth = True
        Me.col_GrupaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_GrupaNaziv.Visible = True
        Me.col_GrupaNaziv.VisibleIndex = 0
        Me.col_GrupaNaziv.Width = 249
        '
        'col_KategorijaNaziv
        '
        Me.col_KategorijaNaziv.FieldName = "AGP_KATEGORIJA"
        Me.col_KategorijaNaziv.Name = "col_KategorijaNaziv"
        Me.col_KategorijaNaziv.OptionsColumn.AllowEdit = False
        Me.col_KategorijaNaziv.OptionsColumn.AllowFocus = False
        Me.col_KategorijaNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.col_KategorijaNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.col_KategorijaNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_KategorijaNaziv.Visible = True
        Me.col_KategorijaNaziv.VisibleIndex = 1
        Me.col_KategorijaNaziv.Width = 307
        '
        'col_GrupaID
        '
        Me.col_GrupaID.FieldName = "AGP_ID"
        Me.col_GrupaID.Name = "col_GrupaID"
        Me.col_GrupaID.OptionsColumn.AllowEdit = False
        Me.col_GrupaID.OptionsColumn.AllowFocus = False
        Me.col_GrupaID.OptionsColumn.ShowInCustomizationForm = False
        Me.col_GrupaID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'GCProizvodjaci
        '
        Me.GCProizvodjaci.Location = New System.Drawing.Point(12, 12)
        Me.GCProizvodjaci.MainView = Me.GWProizvodjaci
        Me.GCProizvodjaci.Name = "GCProizvodjaci"
        Me.GCProizvodjaci.Size = New System.Drawing.Size(389, 275)
        Me.GCProizvodjaci.TabIndex = 0
        Me.GCProizvodjaci.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GWProizvodjaci})
        '
        'GWProizvodjaci
        '
        Me.GWProizvodjaci.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_Proizvodjac_Flag, Me.col_ProizvodjacID, Me.col_ProizvodjacNaziv, Me.colProizvodjacPLU})
        Me.GWProizvodjaci.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GWProizvodjaci.GridControl = Me.GCProizvodjaci
        Me.GWProizvodjaci.Name = "GWProizvodjaci"
        Me.GWProizvodjaci.OptionsBehavior.FocusLeaveOnTab = True
        Me.GWProizvodjaci.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GWProizvodjaci.OptionsNavigation.UseTabKey = False
        Me.GWProizvodjaci.OptionsView.ShowAutoFilterRow = True
        Me.GWProizvodjaci.OptionsView.ShowGroupPanel = False
        Me.GWProizvodjaci.OptionsView.ShowIndicator = False
        Me.GWProizvodjaci.OptionsView.ShowViewCaption = True
        '
        'col_Proizvodjac_Flag
        '
        Me.col_Proizvodjac_Flag.Caption = "MyFlag"
        Me.col_Proizvodjac_Flag.FieldName = "MyFlag"
        Me.col_Proizvodjac_Flag.Name = "col_Proizvodjac_Flag"
        Me.col_Proizvodjac_Flag.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.col_Proizvodjac_Flag.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.col_Proizvodjac_Flag.OptionsColumn.FixedWidth = True
        Me.col_Proizvodjac_Flag.OptionsColumn.ShowCaption = False
        Me.col_Proizvodjac_Flag.Width = 40
        '
        'col_ProizvodjacID
        '
        Me.col_ProizvodjacID.FieldName = "P_SIFRA"
        Me.col_ProizvodjacID.Name = "col_ProizvodjacID"
        Me.col_ProizvodjacID.OptionsColumn.AllowEdit = False
        Me.col_ProizvodjacID.OptionsColumn.AllowFocus = False
        Me.col_ProizvodjacID.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.col_ProizvodjacID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.col_ProizvodjacID.OptionsColumn.FixedWidth = True
        Me.col_ProizvodjacID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.col_ProizvodjacID.Visible = True
        Me.col_ProizvodjacID.VisibleIndex = 0
        Me.col_ProizvodjacID.Width = 110
        '
        'col_ProizvodjacNaziv
        '
        Me.col_ProizvodjacNaziv.FieldName = "P_NAZIV"
        Me.col_ProizvodjacNaziv.Name = "col_ProizvodjacNaziv"
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowEdit = False
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowFocus = False
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.col_ProizvodjacNaziv.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.col_ProizvodjacNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ProizvodjacNaziv.Visible = True
        Me.col_ProizvodjacNaziv.VisibleIndex = 1
        Me.col_ProizvodjacNaziv.Width = 277
        '
        'colProizvodjacPLU
        '
        Me.colProizvodjacPLU.FieldName = "P_PLUKASE"
        Me.colProizvodjacPLU.Name = "colProizvodjacPLU"
        Me.colProizvodjacPLU.OptionsColumn.AllowEdit = False
        Me.colProizvodjacPLU.OptionsColumn.AllowFocus = False
        Me.colProizvodjacPLU.OptionsColumn.ShowInCustomizationForm = False
        Me.colProizvodjacPLU.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 595)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSnimi.Location = New System.Drawing.Point(1047, 595)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 7
        Me.btnSnimi.Text = "snimi"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(113, 603)
        Me.cboOpcije.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 2
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 0
        '
        'GCRang
        '
        Me.GCRang.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCRang.Location = New System.Drawing.Point(802, 293)
        Me.GCRang.MainView = Me.GVRang
        Me.GCRang.Name = "GCRang"
        Me.GCRang.Size = New System.Drawing.Size(341, 293)
        Me.GCRang.TabIndex = 5
        Me.GCRang.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVRang})
        '
        'GVRang
        '
        Me.GVRang.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.colART_RANG})
        Me.GVRang.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVRang.GridControl = Me.GCRang
        Me.GVRang.Name = "GVRang"
        Me.GVRang.OptionsBehavior.FocusLeaveOnTab = True
        Me.GVRang.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.False
        Me.GVRang.OptionsNavigation.UseTabKey = False
        Me.GVRang.OptionsView.ShowAutoFilterRow = True
        Me.GVRang.OptionsView.ShowGroupPanel = False
        Me.GVRang.OptionsView.ShowIndicator = False
        Me.GVRang.OptionsView.ShowViewCaption = True
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "MyFlag"
        Me.GridColumn2.FieldName = "MyFlag"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.GridColumn2.OptionsColumn.FixedWidth = True
        Me.GridColumn2.OptionsColumn.ShowCaption = False
        Me.GridColumn2.Width = 40
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.colART_RANG.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.colART_RANG.OptionsColumn.FixedWidth = True
        Me.colART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_RANG.Visible = True
        Me.colART_RANG.VisibleIndex = 0
        Me.colART_RANG.Width = 110
        '
        'ceSamoArtikliKojeJeKupovao
        '
        Me.ceSamoArtikliKojeJeKupovao.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceSamoArtikliKojeJeKupovao.EnterMoveNextControl = True
        Me.ceSamoArtikliKojeJeKupovao.Location = New System.Drawing.Point(810, 602)
        Me.ceSamoArtikliKojeJeKupovao.Name = "ceSamoArtikliKojeJeKupovao"
        Me.ceSamoArtikliKojeJeKupovao.Properties.Caption = "ceSamoArtikliKojeJeKupovao"
        Me.ceSamoArtikliKojeJeKupovao.Size = New System.Drawing.Size(231, 20)
        Me.ceSamoArtikliKojeJeKupovao.TabIndex = 6
        '
        'FaktureWizardStavki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(1155, 639)
        Me.Controls.Add(Me.ceSamoArtikliKojeJeKupovao)
        Me.Controls.Add(Me.GCRang)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCUvoznik)
        Me.Controls.Add(Me.GCBrend)
        Me.Controls.Add(Me.GCMarka)
        Me.Controls.Add(Me.GCGrupe)
        Me.Controls.Add(Me.GCProizvodjaci)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("FaktureWizardStavki.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1100, 650)
        Me.Name = "FaktureWizardStavki"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureWizardStavki"
        CType(Me.GCUvoznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVUvoznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCBrend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVBrend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVMarka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GWProizvodjaci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCRang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVRang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoArtikliKojeJeKupovao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GCUvoznik As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVUvoznik As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUvoznikFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUvoznikID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUvoznikNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCBrend As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVBrend As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_BREND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCMarka As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVMarka As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMarka_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ART_MARKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCGrupe As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVGrupe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_Grupa_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_GrupaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_KategorijaNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_GrupaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCProizvodjaci As DevExpress.XtraGrid.GridControl
    Friend WithEvents GWProizvodjaci As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_Proizvodjac_Flag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ProizvodjacID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ProizvodjacNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colUvoznikPLU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodjacPLU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCRang As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVRang As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceSamoArtikliKojeJeKupovao As DevExpress.XtraEditors.CheckEdit
End Class
