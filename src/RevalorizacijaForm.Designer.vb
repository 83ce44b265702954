<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RevalorizacijaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RevalorizacijaForm))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarzaPos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colknnc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colulnc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgulnc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNNC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTAR_BROJ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTAR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISKALK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKreiraj = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpSkladisteKontrolno = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladisteKontrolno = New DevExpress.XtraEditors.LabelControl()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.rbNC = New DevExpress.XtraEditors.RadioGroup()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        Me.cmdOsvjezi = New DevExpress.XtraEditors.SimpleButton()
        Me.ceAzurirajIprodCujene = New DevExpress.XtraEditors.CheckEdit()
        Me.cePS = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladisteKontrolno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAzurirajIprodCujene.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 99)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(940, 548)
        Me.GControl.TabIndex = 17
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSIFRA, Me.colNAZIV, Me.colJM, Me.colGrupa, Me.colNC, Me.colMarzaPos, Me.colVPC, Me.colKNC, Me.colknnc, Me.colulnc, Me.colgulnc, Me.colNNC, Me.colProizvodjac, Me.colTAR_BROJ, Me.colTAR_POSTO, Me.colKATBR, Me.colStanje, Me.colSaldo, Me.colMPC, Me.colISKALK})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GView.OptionsView.ShowGroupedColumns = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSIFRA
        '
        Me.colSIFRA.Caption = "sifra"
        Me.colSIFRA.FieldName = "SKC_SIFRA"
        Me.colSIFRA.Name = "colSIFRA"
        Me.colSIFRA.OptionsColumn.AllowEdit = False
        Me.colSIFRA.OptionsColumn.AllowFocus = False
        Me.colSIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSIFRA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colSIFRA.Visible = True
        Me.colSIFRA.VisibleIndex = 0
        Me.colSIFRA.Width = 60
        '
        'colNAZIV
        '
        Me.colNAZIV.Caption = "naziv"
        Me.colNAZIV.FieldName = "ART_NAZIV"
        Me.colNAZIV.Name = "colNAZIV"
        Me.colNAZIV.OptionsColumn.AllowEdit = False
        Me.colNAZIV.OptionsColumn.AllowFocus = False
        Me.colNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNAZIV.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colNAZIV.Visible = True
        Me.colNAZIV.VisibleIndex = 1
        Me.colNAZIV.Width = 90
        '
        'colJM
        '
        Me.colJM.Caption = "jm"
        Me.colJM.FieldName = "ART_JM"
        Me.colJM.Name = "colJM"
        Me.colJM.OptionsColumn.AllowEdit = False
        Me.colJM.OptionsColumn.AllowFocus = False
        Me.colJM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colJM.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colJM.Visible = True
        Me.colJM.VisibleIndex = 2
        Me.colJM.Width = 30
        '
        'colGrupa
        '
        Me.colGrupa.Caption = "grupa"
        Me.colGrupa.FieldName = "Grupa"
        Me.colGrupa.Name = "colGrupa"
        Me.colGrupa.OptionsColumn.AllowEdit = False
        Me.colGrupa.OptionsColumn.AllowFocus = False
        Me.colGrupa.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGrupa.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colGrupa.Visible = True
        Me.colGrupa.VisibleIndex = 3
        '
        'colNC
        '
        Me.colNC.AppearanceCell.Options.UseTextOptions = True
        Me.colNC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNC.Caption = "nc"
        Me.colNC.DisplayFormat.FormatString = "n6"
        Me.colNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNC.FieldName = "SKC_NC"
        Me.colNC.Name = "colNC"
        Me.colNC.OptionsColumn.AllowEdit = False
        Me.colNC.OptionsColumn.AllowFocus = False
        Me.colNC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colNC.Visible = True
        Me.colNC.VisibleIndex = 4
        Me.colNC.Width = 60
        '
        'colMarzaPos
        '
        Me.colMarzaPos.AppearanceCell.Options.UseTextOptions = True
        Me.colMarzaPos.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMarzaPos.AppearanceHeader.Options.UseTextOptions = True
        Me.colMarzaPos.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMarzaPos.Caption = "marza pos"
        Me.colMarzaPos.DisplayFormat.FormatString = "n2"
        Me.colMarzaPos.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMarzaPos.FieldName = "MarzaPos"
        Me.colMarzaPos.Name = "colMarzaPos"
        Me.colMarzaPos.OptionsColumn.AllowEdit = False
        Me.colMarzaPos.OptionsColumn.AllowFocus = False
        Me.colMarzaPos.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMarzaPos.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colMarzaPos.Visible = True
        Me.colMarzaPos.VisibleIndex = 5
        Me.colMarzaPos.Width = 60
        '
        'colVPC
        '
        Me.colVPC.AppearanceCell.Options.UseTextOptions = True
        Me.colVPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colVPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVPC.Caption = "vpc"
        Me.colVPC.DisplayFormat.FormatString = "n6"
        Me.colVPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVPC.FieldName = "SKC_CIJENABEZ"
        Me.colVPC.Name = "colVPC"
        Me.colVPC.OptionsColumn.AllowEdit = False
        Me.colVPC.OptionsColumn.AllowFocus = False
        Me.colVPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVPC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colVPC.Visible = True
        Me.colVPC.VisibleIndex = 6
        Me.colVPC.Width = 60
        '
        'colKNC
        '
        Me.colKNC.AppearanceCell.Options.UseTextOptions = True
        Me.colKNC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colKNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKNC.Caption = "knc"
        Me.colKNC.DisplayFormat.FormatString = "n6"
        Me.colKNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKNC.FieldName = "knc"
        Me.colKNC.Name = "colKNC"
        Me.colKNC.OptionsColumn.AllowEdit = False
        Me.colKNC.OptionsColumn.AllowFocus = False
        Me.colKNC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKNC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colKNC.Visible = True
        Me.colKNC.VisibleIndex = 7
        Me.colKNC.Width = 60
        '
        'colknnc
        '
        Me.colknnc.AppearanceCell.Options.UseTextOptions = True
        Me.colknnc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colknnc.AppearanceHeader.Options.UseTextOptions = True
        Me.colknnc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colknnc.Caption = "knnc"
        Me.colknnc.DisplayFormat.FormatString = "n6"
        Me.colknnc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colknnc.FieldName = "knnc"
        Me.colknnc.Name = "colknnc"
        Me.colknnc.OptionsColumn.AllowEdit = False
        Me.colknnc.OptionsColumn.AllowFocus = False
        Me.colknnc.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colknnc.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colknnc.Visible = True
        Me.colknnc.VisibleIndex = 8
        '
        'colulnc
        '
        Me.colulnc.AppearanceCell.Options.UseTextOptions = True
        Me.colulnc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colulnc.AppearanceHeader.Options.UseTextOptions = True
        Me.colulnc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colulnc.Caption = "ulnc"
        Me.colulnc.DisplayFormat.FormatString = "n6"
        Me.colulnc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colulnc.FieldName = "ulnc"
        Me.colulnc.Name = "colulnc"
        Me.colulnc.OptionsColumn.AllowEdit = False
        Me.colulnc.OptionsColumn.AllowFocus = False
        Me.colulnc.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colulnc.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colulnc.Visible = True
        Me.colulnc.VisibleIndex = 9
        '
        'colgulnc
        '
        Me.colgulnc.AppearanceCell.Options.UseTextOptions = True
        Me.colgulnc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colgulnc.AppearanceHeader.Options.UseTextOptions = True
        Me.colgulnc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colgulnc.Caption = "gulnc"
        Me.colgulnc.DisplayFormat.FormatString = "n6"
        Me.colgulnc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgulnc.FieldName = "gulnc"
        Me.colgulnc.Name = "colgulnc"
        Me.colgulnc.OptionsColumn.AllowEdit = False
        Me.colgulnc.OptionsColumn.AllowFocus = False
        Me.colgulnc.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colgulnc.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colgulnc.Visible = True
        Me.colgulnc.VisibleIndex = 10
        '
        'colNNC
        '
        Me.colNNC.AppearanceCell.Options.UseTextOptions = True
        Me.colNNC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNNC.AppearanceHeader.Options.UseTextOptions = True
        Me.colNNC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNNC.Caption = "nnc"
        Me.colNNC.DisplayFormat.FormatString = "n6"
        Me.colNNC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNNC.FieldName = "nnc"
        Me.colNNC.Name = "colNNC"
        Me.colNNC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNNC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colNNC.Visible = True
        Me.colNNC.VisibleIndex = 11
        Me.colNNC.Width = 60
        '
        'colProizvodjac
        '
        Me.colProizvodjac.Caption = "proizvodjac"
        Me.colProizvodjac.FieldName = "Proizvodjac"
        Me.colProizvodjac.Name = "colProizvodjac"
        Me.colProizvodjac.OptionsColumn.AllowEdit = False
        Me.colProizvodjac.OptionsColumn.AllowFocus = False
        Me.colProizvodjac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colProizvodjac.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colTAR_BROJ
        '
        Me.colTAR_BROJ.Caption = "tar broj"
        Me.colTAR_BROJ.FieldName = "TAR_BROJ"
        Me.colTAR_BROJ.Name = "colTAR_BROJ"
        Me.colTAR_BROJ.OptionsColumn.AllowEdit = False
        Me.colTAR_BROJ.OptionsColumn.AllowFocus = False
        Me.colTAR_BROJ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colTAR_BROJ.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colTAR_POSTO
        '
        Me.colTAR_POSTO.AppearanceCell.Options.UseTextOptions = True
        Me.colTAR_POSTO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTAR_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colTAR_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTAR_POSTO.Caption = "tar posto"
        Me.colTAR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colTAR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTAR_POSTO.FieldName = "TAR_POSTO"
        Me.colTAR_POSTO.Name = "colTAR_POSTO"
        Me.colTAR_POSTO.OptionsColumn.AllowEdit = False
        Me.colTAR_POSTO.OptionsColumn.AllowFocus = False
        Me.colTAR_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colTAR_POSTO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colKATBR
        '
        Me.colKATBR.Caption = "kat br"
        Me.colKATBR.FieldName = "ART_KATBR"
        Me.colKATBR.Name = "colKATBR"
        Me.colKATBR.OptionsColumn.AllowEdit = False
        Me.colKATBR.OptionsColumn.AllowFocus = False
        Me.colKATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colKATBR.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colStanje
        '
        Me.colStanje.AppearanceCell.Options.UseTextOptions = True
        Me.colStanje.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStanje.Caption = "stanje"
        Me.colStanje.DisplayFormat.FormatString = "n2"
        Me.colStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStanje.FieldName = "Stanje"
        Me.colStanje.Name = "colStanje"
        Me.colStanje.OptionsColumn.AllowEdit = False
        Me.colStanje.OptionsColumn.AllowFocus = False
        Me.colStanje.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colStanje.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colSaldo
        '
        Me.colSaldo.AppearanceCell.Options.UseTextOptions = True
        Me.colSaldo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSaldo.AppearanceHeader.Options.UseTextOptions = True
        Me.colSaldo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colSaldo.Caption = "saldo"
        Me.colSaldo.DisplayFormat.FormatString = "n2"
        Me.colSaldo.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.Name = "colSaldo"
        Me.colSaldo.OptionsColumn.AllowEdit = False
        Me.colSaldo.OptionsColumn.AllowFocus = False
        Me.colSaldo.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSaldo.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colMPC
        '
        Me.colMPC.AppearanceCell.Options.UseTextOptions = True
        Me.colMPC.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colMPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMPC.Caption = "MPC"
        Me.colMPC.DisplayFormat.FormatString = "n2"
        Me.colMPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMPC.FieldName = "SKC_CIJENASA"
        Me.colMPC.Name = "colMPC"
        Me.colMPC.OptionsColumn.AllowEdit = False
        Me.colMPC.OptionsColumn.AllowFocus = False
        Me.colMPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colMPC.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colISKALK
        '
        Me.colISKALK.Caption = "isKalk"
        Me.colISKALK.FieldName = "ISKALK"
        Me.colISKALK.Name = "colISKALK"
        Me.colISKALK.OptionsColumn.AllowEdit = False
        Me.colISKALK.OptionsColumn.AllowFocus = False
        Me.colISKALK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 657)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 19
        Me.btnIzlaz.Text = "IzlaZ"
        '
        'btnKreiraj
        '
        Me.btnKreiraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKreiraj.Location = New System.Drawing.Point(856, 657)
        Me.btnKreiraj.Name = "btnKreiraj"
        Me.btnKreiraj.Size = New System.Drawing.Size(96, 32)
        Me.btnKreiraj.TabIndex = 18
        Me.btnKreiraj.Text = "kreiraj"
        '
        'LookUpSkladisteKontrolno
        '
        Me.LookUpSkladisteKontrolno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LookUpSkladisteKontrolno.EnterMoveNextControl = True
        Me.LookUpSkladisteKontrolno.Location = New System.Drawing.Point(114, 672)
        Me.LookUpSkladisteKontrolno.Name = "LookUpSkladisteKontrolno"
        Me.LookUpSkladisteKontrolno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladisteKontrolno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladisteKontrolno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladisteKontrolno.Properties.DropDownRows = 10
        Me.LookUpSkladisteKontrolno.Properties.NullText = ""
        Me.LookUpSkladisteKontrolno.Properties.ShowFooter = False
        Me.LookUpSkladisteKontrolno.Properties.ShowHeader = False
        Me.LookUpSkladisteKontrolno.Size = New System.Drawing.Size(162, 20)
        Me.LookUpSkladisteKontrolno.TabIndex = 20
        '
        'lblSkladisteKontrolno
        '
        Me.lblSkladisteKontrolno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSkladisteKontrolno.Location = New System.Drawing.Point(114, 653)
        Me.lblSkladisteKontrolno.Name = "lblSkladisteKontrolno"
        Me.lblSkladisteKontrolno.Size = New System.Drawing.Size(98, 13)
        Me.lblSkladisteKontrolno.TabIndex = 21
        Me.lblSkladisteKontrolno.Text = "lblSkladisteKontrolno"
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(929, 3)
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
        Me.cboOpcije.TabIndex = 22
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTIP.Appearance.Options.UseBackColor = True
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseForeColor = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(973, 69)
        Me.lblTIP.TabIndex = 23
        Me.lblTIP.Text = "lbltip"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(865, 5)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 24
        '
        'rbNC
        '
        Me.rbNC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbNC.EditValue = CType(0, Short)
        Me.rbNC.Location = New System.Drawing.Point(282, 653)
        Me.rbNC.Name = "rbNC"
        Me.rbNC.Properties.Columns = 7
        Me.rbNC.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "nule"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "cjenovik"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "kontorlna"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "ulazna"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "knjigovodstvena"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "gnculaz"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "Auto")})
        Me.rbNC.Size = New System.Drawing.Size(568, 39)
        Me.rbNC.TabIndex = 25
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Location = New System.Drawing.Point(282, 76)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(54, 13)
        Me.lblDoDatum.TabIndex = 28
        Me.lblDoDatum.Text = "lblDoDatum"
        '
        'deDoDatum
        '
        Me.deDoDatum.EditValue = Nothing
        Me.deDoDatum.Enabled = False
        Me.deDoDatum.EnterMoveNextControl = True
        Me.deDoDatum.Location = New System.Drawing.Point(358, 71)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDoDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDoDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatum.Properties.Mask.EditMask = ""
        Me.deDoDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 33, 16, 0)
        Me.deDoDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDoDatum.TabIndex = 29
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Location = New System.Drawing.Point(12, 74)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(55, 13)
        Me.lblOdDatum.TabIndex = 26
        Me.lblOdDatum.Text = "lblOdDatum"
        '
        'deOdDatum
        '
        Me.deOdDatum.EditValue = Nothing
        Me.deOdDatum.EnterMoveNextControl = True
        Me.deOdDatum.Location = New System.Drawing.Point(88, 73)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatum.Properties.Mask.EditMask = ""
        Me.deOdDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 26, 36, 0)
        Me.deOdDatum.Size = New System.Drawing.Size(139, 20)
        Me.deOdDatum.TabIndex = 27
        '
        'cmdOsvjezi
        '
        Me.cmdOsvjezi.Location = New System.Drawing.Point(527, 70)
        Me.cmdOsvjezi.Name = "cmdOsvjezi"
        Me.cmdOsvjezi.Size = New System.Drawing.Size(70, 25)
        Me.cmdOsvjezi.TabIndex = 30
        Me.cmdOsvjezi.Text = "..."
        '
        'ceAzurirajIprodCujene
        '
        Me.ceAzurirajIprodCujene.Location = New System.Drawing.Point(603, 73)
        Me.ceAzurirajIprodCujene.Name = "ceAzurirajIprodCujene"
        Me.ceAzurirajIprodCujene.Properties.Caption = "Niveliraj i Prodajne CIjene"
        Me.ceAzurirajIprodCujene.Size = New System.Drawing.Size(149, 20)
        Me.ceAzurirajIprodCujene.TabIndex = 31
        '
        'cePS
        '
        Me.cePS.Location = New System.Drawing.Point(803, 73)
        Me.cePS.Name = "cePS"
        Me.cePS.Properties.Caption = "Niveliraj i Prodajne CIjene"
        Me.cePS.Size = New System.Drawing.Size(149, 20)
        Me.cePS.TabIndex = 32
        '
        'RevalorizacijaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(964, 701)
        Me.Controls.Add(Me.cePS)
        Me.Controls.Add(Me.ceAzurirajIprodCujene)
        Me.Controls.Add(Me.cmdOsvjezi)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.Controls.Add(Me.rbNC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.lblSkladisteKontrolno)
        Me.Controls.Add(Me.LookUpSkladisteKontrolno)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKreiraj)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lblTIP)
        Me.IconOptions.Icon = CType(resources.GetObject("RevalorizacijaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(780, 540)
        Me.Name = "RevalorizacijaForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RevalorizacijaForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladisteKontrolno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAzurirajIprodCujene.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarzaPos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKNC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNNC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpSkladisteKontrolno As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSkladisteKontrolno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colProizvodjac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAR_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAR_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents rbNC As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colknnc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colulnc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStanje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgulnc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmdOsvjezi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colMPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISKALK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceAzurirajIprodCujene As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePS As DevExpress.XtraEditors.CheckEdit
End Class
