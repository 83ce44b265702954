<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IndividualnaPotrosnjaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IndividualnaPotrosnjaForm))
        Me.GCObjekti = New DevExpress.XtraGrid.GridControl()
        Me.GVObjekti = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ObjekatID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_ObjekatNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCStavke = New DevExpress.XtraGrid.GridControl()
        Me.GVStavke = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Mjesec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Godina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Uredjaj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Stanje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Stanje2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Stanje3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Stanje4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Stanje5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Poslovni = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Ugovor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Partner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.GPStavka = New DevExpress.XtraEditors.GroupControl()
        Me.cboVrstaUsluge2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblStanje5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStanje4 = New DevExpress.XtraEditors.LabelControl()
        Me.ceStanje5 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceStanje4 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblStanje3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStanje2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStanje = New DevExpress.XtraEditors.LabelControl()
        Me.ceStanje3 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceStanje2 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceStanje = New DevExpress.XtraEditors.CalcEdit()
        Me.GPNew = New DevExpress.XtraEditors.GroupControl()
        Me.cboVrstaUsluge = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblUsluga = New DevExpress.XtraEditors.LabelControl()
        Me.cboUsluga = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.seGodina = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.seMjesec = New DevExpress.XtraEditors.SpinEdit()
        Me.btnNewSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNewCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.GCBrojilo = New DevExpress.XtraGrid.GridControl()
        Me.GVBrojilo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBROJILO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVObjekti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVStavke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPStavka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPStavka.SuspendLayout()
        CType(Me.cboVrstaUsluge2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStanje5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStanje4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStanje3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStanje2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPNew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPNew.SuspendLayout()
        CType(Me.cboVrstaUsluge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsluga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCBrojilo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVBrojilo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GCObjekti
        '
        Me.GCObjekti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCObjekti.Location = New System.Drawing.Point(12, 12)
        Me.GCObjekti.MainView = Me.GVObjekti
        Me.GCObjekti.Name = "GCObjekti"
        Me.GCObjekti.Size = New System.Drawing.Size(173, 199)
        Me.GCObjekti.TabIndex = 51
        Me.GCObjekti.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVObjekti})
        '
        'GVObjekti
        '
        Me.GVObjekti.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ObjekatID, Me.col_ObjekatNaziv})
        Me.GVObjekti.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVObjekti.GridControl = Me.GCObjekti
        Me.GVObjekti.Name = "GVObjekti"
        Me.GVObjekti.OptionsBehavior.ReadOnly = True
        Me.GVObjekti.OptionsCustomization.AllowGroup = False
        Me.GVObjekti.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVObjekti.OptionsLayout.StoreAllOptions = True
        Me.GVObjekti.OptionsLayout.StoreAppearance = True
        Me.GVObjekti.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVObjekti.OptionsView.ShowGroupPanel = False
        Me.GVObjekti.OptionsView.ShowIndicator = False
        '
        'col_ObjekatID
        '
        Me.col_ObjekatID.FieldName = "OB_ID"
        Me.col_ObjekatID.Name = "col_ObjekatID"
        Me.col_ObjekatID.OptionsColumn.AllowEdit = False
        Me.col_ObjekatID.OptionsColumn.AllowFocus = False
        Me.col_ObjekatID.OptionsColumn.FixedWidth = True
        Me.col_ObjekatID.Visible = True
        Me.col_ObjekatID.VisibleIndex = 0
        Me.col_ObjekatID.Width = 40
        '
        'col_ObjekatNaziv
        '
        Me.col_ObjekatNaziv.FieldName = "OB_NAZIV"
        Me.col_ObjekatNaziv.Name = "col_ObjekatNaziv"
        Me.col_ObjekatNaziv.OptionsColumn.AllowEdit = False
        Me.col_ObjekatNaziv.OptionsColumn.AllowFocus = False
        Me.col_ObjekatNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_ObjekatNaziv.Visible = True
        Me.col_ObjekatNaziv.VisibleIndex = 1
        Me.col_ObjekatNaziv.Width = 129
        '
        'GCStavke
        '
        Me.GCStavke.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStavke.Location = New System.Drawing.Point(191, 12)
        Me.GCStavke.MainView = Me.GVStavke
        Me.GCStavke.Name = "GCStavke"
        Me.GCStavke.Size = New System.Drawing.Size(681, 640)
        Me.GCStavke.TabIndex = 52
        Me.GCStavke.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVStavke})
        '
        'GVStavke
        '
        Me.GVStavke.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_ID, Me.col_Mjesec, Me.col_Godina, Me.col_Uredjaj, Me.col_Stanje, Me.col_Stanje2, Me.col_Stanje3, Me.col_Stanje4, Me.col_Stanje5, Me.col_Poslovni, Me.col_Ugovor, Me.col_Partner})
        Me.GVStavke.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVStavke.GridControl = Me.GCStavke
        Me.GVStavke.Name = "GVStavke"
        Me.GVStavke.OptionsBehavior.ReadOnly = True
        Me.GVStavke.OptionsCustomization.AllowGroup = False
        Me.GVStavke.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVStavke.OptionsFilter.AllowFilterEditor = False
        Me.GVStavke.OptionsLayout.StoreAllOptions = True
        Me.GVStavke.OptionsLayout.StoreAppearance = True
        Me.GVStavke.OptionsView.ShowAutoFilterRow = True
        Me.GVStavke.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVStavke.OptionsView.ShowGroupPanel = False
        Me.GVStavke.OptionsView.ShowIndicator = False
        '
        'col_ID
        '
        Me.col_ID.FieldName = "IP_ID"
        Me.col_ID.Name = "col_ID"
        Me.col_ID.OptionsColumn.AllowEdit = False
        Me.col_ID.OptionsColumn.AllowFocus = False
        Me.col_ID.OptionsColumn.FixedWidth = True
        Me.col_ID.Width = 81
        '
        'col_Mjesec
        '
        Me.col_Mjesec.AppearanceCell.Options.UseTextOptions = True
        Me.col_Mjesec.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.col_Mjesec.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Mjesec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.col_Mjesec.FieldName = "IP_MJESEC"
        Me.col_Mjesec.Name = "col_Mjesec"
        Me.col_Mjesec.OptionsColumn.AllowEdit = False
        Me.col_Mjesec.OptionsColumn.AllowFocus = False
        Me.col_Mjesec.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Mjesec.Visible = True
        Me.col_Mjesec.VisibleIndex = 0
        Me.col_Mjesec.Width = 51
        '
        'col_Godina
        '
        Me.col_Godina.AppearanceCell.Options.UseTextOptions = True
        Me.col_Godina.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.col_Godina.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Godina.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.col_Godina.FieldName = "IP_GODINA"
        Me.col_Godina.Name = "col_Godina"
        Me.col_Godina.OptionsColumn.AllowEdit = False
        Me.col_Godina.OptionsColumn.AllowFocus = False
        Me.col_Godina.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Godina.Visible = True
        Me.col_Godina.VisibleIndex = 1
        Me.col_Godina.Width = 68
        '
        'col_Uredjaj
        '
        Me.col_Uredjaj.FieldName = "IP_UREDJAJ"
        Me.col_Uredjaj.Name = "col_Uredjaj"
        Me.col_Uredjaj.OptionsColumn.AllowEdit = False
        Me.col_Uredjaj.OptionsColumn.AllowFocus = False
        Me.col_Uredjaj.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Uredjaj.Visible = True
        Me.col_Uredjaj.VisibleIndex = 2
        Me.col_Uredjaj.Width = 130
        '
        'col_Stanje
        '
        Me.col_Stanje.AppearanceCell.Options.UseTextOptions = True
        Me.col_Stanje.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Stanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje.DisplayFormat.FormatString = "n3"
        Me.col_Stanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Stanje.FieldName = "IP_STANJE"
        Me.col_Stanje.Name = "col_Stanje"
        Me.col_Stanje.OptionsColumn.AllowEdit = False
        Me.col_Stanje.OptionsColumn.AllowFocus = False
        Me.col_Stanje.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Stanje.Visible = True
        Me.col_Stanje.VisibleIndex = 3
        Me.col_Stanje.Width = 80
        '
        'col_Stanje2
        '
        Me.col_Stanje2.AppearanceCell.Options.UseTextOptions = True
        Me.col_Stanje2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje2.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Stanje2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje2.DisplayFormat.FormatString = "n3"
        Me.col_Stanje2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Stanje2.FieldName = "IP_STANJE2"
        Me.col_Stanje2.Name = "col_Stanje2"
        Me.col_Stanje2.OptionsColumn.AllowEdit = False
        Me.col_Stanje2.OptionsColumn.AllowFocus = False
        Me.col_Stanje2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Stanje2.Visible = True
        Me.col_Stanje2.VisibleIndex = 4
        Me.col_Stanje2.Width = 80
        '
        'col_Stanje3
        '
        Me.col_Stanje3.AppearanceCell.Options.UseTextOptions = True
        Me.col_Stanje3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje3.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Stanje3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje3.DisplayFormat.FormatString = "n3"
        Me.col_Stanje3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Stanje3.FieldName = "IP_STANJE3"
        Me.col_Stanje3.Name = "col_Stanje3"
        Me.col_Stanje3.OptionsColumn.AllowEdit = False
        Me.col_Stanje3.OptionsColumn.AllowFocus = False
        Me.col_Stanje3.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Stanje3.Visible = True
        Me.col_Stanje3.VisibleIndex = 5
        Me.col_Stanje3.Width = 80
        '
        'col_Stanje4
        '
        Me.col_Stanje4.AppearanceCell.Options.UseTextOptions = True
        Me.col_Stanje4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje4.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Stanje4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje4.DisplayFormat.FormatString = "n3"
        Me.col_Stanje4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Stanje4.FieldName = "IP_STANJE4"
        Me.col_Stanje4.Name = "col_Stanje4"
        Me.col_Stanje4.OptionsColumn.AllowEdit = False
        Me.col_Stanje4.OptionsColumn.AllowFocus = False
        Me.col_Stanje4.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Stanje4.Visible = True
        Me.col_Stanje4.VisibleIndex = 6
        '
        'col_Stanje5
        '
        Me.col_Stanje5.AppearanceCell.Options.UseTextOptions = True
        Me.col_Stanje5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje5.AppearanceHeader.Options.UseTextOptions = True
        Me.col_Stanje5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.col_Stanje5.DisplayFormat.FormatString = "n3"
        Me.col_Stanje5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.col_Stanje5.FieldName = "IP_STANJE5"
        Me.col_Stanje5.Name = "col_Stanje5"
        Me.col_Stanje5.OptionsColumn.AllowEdit = False
        Me.col_Stanje5.OptionsColumn.AllowFocus = False
        Me.col_Stanje5.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Stanje5.Visible = True
        Me.col_Stanje5.VisibleIndex = 7
        '
        'col_Poslovni
        '
        Me.col_Poslovni.Caption = "broj"
        Me.col_Poslovni.FieldName = "PP_BROJ"
        Me.col_Poslovni.Name = "col_Poslovni"
        Me.col_Poslovni.OptionsColumn.AllowEdit = False
        Me.col_Poslovni.OptionsColumn.AllowFocus = False
        Me.col_Poslovni.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Poslovni.Visible = True
        Me.col_Poslovni.VisibleIndex = 8
        '
        'col_Ugovor
        '
        Me.col_Ugovor.Caption = "ugvor"
        Me.col_Ugovor.FieldName = "UG_BROJUGOVORA"
        Me.col_Ugovor.Name = "col_Ugovor"
        Me.col_Ugovor.OptionsColumn.AllowEdit = False
        Me.col_Ugovor.OptionsColumn.AllowFocus = False
        Me.col_Ugovor.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Ugovor.Visible = True
        Me.col_Ugovor.VisibleIndex = 9
        '
        'col_Partner
        '
        Me.col_Partner.Caption = "partner"
        Me.col_Partner.FieldName = "IP_PARTNER"
        Me.col_Partner.Name = "col_Partner"
        Me.col_Partner.OptionsColumn.AllowEdit = False
        Me.col_Partner.OptionsColumn.AllowFocus = False
        Me.col_Partner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.col_Partner.Visible = True
        Me.col_Partner.VisibleIndex = 10
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(878, 623)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 41
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(878, 583)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 40
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBrisi.Location = New System.Drawing.Point(878, 545)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 59
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(878, 507)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 58
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(878, 469)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 57
        Me.btnNovi.Text = "Novi"
        '
        'GPStavka
        '
        Me.GPStavka.Controls.Add(Me.cboVrstaUsluge2)
        Me.GPStavka.Controls.Add(Me.lblStanje5)
        Me.GPStavka.Controls.Add(Me.lblStanje4)
        Me.GPStavka.Controls.Add(Me.ceStanje5)
        Me.GPStavka.Controls.Add(Me.ceStanje4)
        Me.GPStavka.Controls.Add(Me.lblStanje3)
        Me.GPStavka.Controls.Add(Me.lblStanje2)
        Me.GPStavka.Controls.Add(Me.lblStanje)
        Me.GPStavka.Controls.Add(Me.ceStanje3)
        Me.GPStavka.Controls.Add(Me.ceStanje2)
        Me.GPStavka.Controls.Add(Me.ceStanje)
        Me.GPStavka.Location = New System.Drawing.Point(263, 405)
        Me.GPStavka.Name = "GPStavka"
        Me.GPStavka.Size = New System.Drawing.Size(542, 161)
        Me.GPStavka.TabIndex = 63
        Me.GPStavka.Visible = False
        '
        'cboVrstaUsluge2
        '
        Me.cboVrstaUsluge2.EnterMoveNextControl = True
        Me.cboVrstaUsluge2.Location = New System.Drawing.Point(222, 51)
        Me.cboVrstaUsluge2.Name = "cboVrstaUsluge2"
        Me.cboVrstaUsluge2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaUsluge2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaUsluge2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaUsluge2.Properties.ImmediatePopup = True
        Me.cboVrstaUsluge2.Properties.NullText = ""
        Me.cboVrstaUsluge2.Properties.ShowFooter = False
        Me.cboVrstaUsluge2.Properties.ShowHeader = False
        Me.cboVrstaUsluge2.Size = New System.Drawing.Size(143, 20)
        Me.cboVrstaUsluge2.TabIndex = 68
        Me.cboVrstaUsluge2.Visible = False
        '
        'lblStanje5
        '
        Me.lblStanje5.Location = New System.Drawing.Point(122, 132)
        Me.lblStanje5.Name = "lblStanje5"
        Me.lblStanje5.Size = New System.Drawing.Size(47, 13)
        Me.lblStanje5.TabIndex = 52
        Me.lblStanje5.Text = "lblStanje5"
        '
        'lblStanje4
        '
        Me.lblStanje4.Location = New System.Drawing.Point(122, 106)
        Me.lblStanje4.Name = "lblStanje4"
        Me.lblStanje4.Size = New System.Drawing.Size(47, 13)
        Me.lblStanje4.TabIndex = 51
        Me.lblStanje4.Text = "lblStanje4"
        '
        'ceStanje5
        '
        Me.ceStanje5.EnterMoveNextControl = True
        Me.ceStanje5.Location = New System.Drawing.Point(222, 129)
        Me.ceStanje5.Name = "ceStanje5"
        Me.ceStanje5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStanje5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStanje5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStanje5.Properties.DisplayFormat.FormatString = "n3"
        Me.ceStanje5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje5.Properties.EditFormat.FormatString = "n2"
        Me.ceStanje5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje5.Properties.Mask.EditMask = "n3"
        Me.ceStanje5.Properties.Precision = 3
        Me.ceStanje5.Size = New System.Drawing.Size(143, 20)
        Me.ceStanje5.TabIndex = 41
        '
        'ceStanje4
        '
        Me.ceStanje4.EnterMoveNextControl = True
        Me.ceStanje4.Location = New System.Drawing.Point(222, 103)
        Me.ceStanje4.Name = "ceStanje4"
        Me.ceStanje4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStanje4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStanje4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStanje4.Properties.DisplayFormat.FormatString = "n3"
        Me.ceStanje4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje4.Properties.EditFormat.FormatString = "n2"
        Me.ceStanje4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje4.Properties.Mask.EditMask = "n3"
        Me.ceStanje4.Properties.Precision = 3
        Me.ceStanje4.Size = New System.Drawing.Size(143, 20)
        Me.ceStanje4.TabIndex = 40
        '
        'lblStanje3
        '
        Me.lblStanje3.Location = New System.Drawing.Point(122, 80)
        Me.lblStanje3.Name = "lblStanje3"
        Me.lblStanje3.Size = New System.Drawing.Size(47, 13)
        Me.lblStanje3.TabIndex = 48
        Me.lblStanje3.Text = "lblStanje3"
        '
        'lblStanje2
        '
        Me.lblStanje2.Location = New System.Drawing.Point(122, 54)
        Me.lblStanje2.Name = "lblStanje2"
        Me.lblStanje2.Size = New System.Drawing.Size(47, 13)
        Me.lblStanje2.TabIndex = 47
        Me.lblStanje2.Text = "lblStanje2"
        '
        'lblStanje
        '
        Me.lblStanje.Location = New System.Drawing.Point(122, 28)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Size = New System.Drawing.Size(41, 13)
        Me.lblStanje.TabIndex = 46
        Me.lblStanje.Text = "lblStanje"
        '
        'ceStanje3
        '
        Me.ceStanje3.EnterMoveNextControl = True
        Me.ceStanje3.Location = New System.Drawing.Point(222, 77)
        Me.ceStanje3.Name = "ceStanje3"
        Me.ceStanje3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStanje3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStanje3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStanje3.Properties.DisplayFormat.FormatString = "n3"
        Me.ceStanje3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje3.Properties.EditFormat.FormatString = "n2"
        Me.ceStanje3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje3.Properties.Mask.EditMask = "n3"
        Me.ceStanje3.Properties.Precision = 3
        Me.ceStanje3.Size = New System.Drawing.Size(143, 20)
        Me.ceStanje3.TabIndex = 39
        '
        'ceStanje2
        '
        Me.ceStanje2.EnterMoveNextControl = True
        Me.ceStanje2.Location = New System.Drawing.Point(222, 51)
        Me.ceStanje2.Name = "ceStanje2"
        Me.ceStanje2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStanje2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStanje2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStanje2.Properties.DisplayFormat.FormatString = "n3"
        Me.ceStanje2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje2.Properties.EditFormat.FormatString = "n2"
        Me.ceStanje2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje2.Properties.Mask.EditMask = "n3"
        Me.ceStanje2.Properties.Precision = 3
        Me.ceStanje2.Size = New System.Drawing.Size(143, 20)
        Me.ceStanje2.TabIndex = 38
        '
        'ceStanje
        '
        Me.ceStanje.EnterMoveNextControl = True
        Me.ceStanje.Location = New System.Drawing.Point(222, 25)
        Me.ceStanje.Name = "ceStanje"
        Me.ceStanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStanje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStanje.Properties.DisplayFormat.FormatString = "n3"
        Me.ceStanje.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje.Properties.EditFormat.FormatString = "n2"
        Me.ceStanje.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStanje.Properties.Mask.EditMask = "n3"
        Me.ceStanje.Properties.Precision = 3
        Me.ceStanje.Size = New System.Drawing.Size(143, 20)
        Me.ceStanje.TabIndex = 37
        '
        'GPNew
        '
        Me.GPNew.Controls.Add(Me.cboVrstaUsluge)
        Me.GPNew.Controls.Add(Me.lblUsluga)
        Me.GPNew.Controls.Add(Me.cboUsluga)
        Me.GPNew.Controls.Add(Me.lblGodina)
        Me.GPNew.Controls.Add(Me.seGodina)
        Me.GPNew.Controls.Add(Me.lblMjesec)
        Me.GPNew.Controls.Add(Me.seMjesec)
        Me.GPNew.Controls.Add(Me.btnNewSave)
        Me.GPNew.Controls.Add(Me.btnNewCancel)
        Me.GPNew.Location = New System.Drawing.Point(385, 181)
        Me.GPNew.Name = "GPNew"
        Me.GPNew.Size = New System.Drawing.Size(296, 180)
        Me.GPNew.TabIndex = 64
        Me.GPNew.Visible = False
        '
        'cboVrstaUsluge
        '
        Me.cboVrstaUsluge.EnterMoveNextControl = True
        Me.cboVrstaUsluge.Location = New System.Drawing.Point(147, 62)
        Me.cboVrstaUsluge.Name = "cboVrstaUsluge"
        Me.cboVrstaUsluge.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaUsluge.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaUsluge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaUsluge.Properties.ImmediatePopup = True
        Me.cboVrstaUsluge.Properties.NullText = ""
        Me.cboVrstaUsluge.Properties.ShowFooter = False
        Me.cboVrstaUsluge.Properties.ShowHeader = False
        Me.cboVrstaUsluge.Size = New System.Drawing.Size(130, 20)
        Me.cboVrstaUsluge.TabIndex = 67
        Me.cboVrstaUsluge.Visible = False
        '
        'lblUsluga
        '
        Me.lblUsluga.Location = New System.Drawing.Point(24, 39)
        Me.lblUsluga.Name = "lblUsluga"
        Me.lblUsluga.Size = New System.Drawing.Size(42, 13)
        Me.lblUsluga.TabIndex = 66
        Me.lblUsluga.Text = "lblUsluga"
        Me.lblUsluga.Visible = False
        '
        'cboUsluga
        '
        Me.cboUsluga.EnterMoveNextControl = True
        Me.cboUsluga.Location = New System.Drawing.Point(147, 36)
        Me.cboUsluga.Name = "cboUsluga"
        Me.cboUsluga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboUsluga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboUsluga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsluga.Properties.ImmediatePopup = True
        Me.cboUsluga.Properties.NullText = ""
        Me.cboUsluga.Properties.ShowFooter = False
        Me.cboUsluga.Properties.ShowHeader = False
        Me.cboUsluga.Size = New System.Drawing.Size(130, 20)
        Me.cboUsluga.TabIndex = 65
        Me.cboUsluga.Visible = False
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(24, 91)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(43, 13)
        Me.lblGodina.TabIndex = 63
        Me.lblGodina.Text = "lblGodina"
        '
        'seGodina
        '
        Me.seGodina.EditValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.EnterMoveNextControl = True
        Me.seGodina.Location = New System.Drawing.Point(147, 88)
        Me.seGodina.Name = "seGodina"
        Me.seGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seGodina.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seGodina.Properties.IsFloatValue = False
        Me.seGodina.Properties.Mask.EditMask = "N00"
        Me.seGodina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seGodina.Properties.MaxLength = 8
        Me.seGodina.Properties.MaxValue = New Decimal(New Integer() {2099, 0, 0, 0})
        Me.seGodina.Properties.MinValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.seGodina.Size = New System.Drawing.Size(85, 20)
        Me.seGodina.TabIndex = 62
        '
        'lblMjesec
        '
        Me.lblMjesec.Location = New System.Drawing.Point(24, 65)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(43, 13)
        Me.lblMjesec.TabIndex = 61
        Me.lblMjesec.Text = "lblMjesec"
        '
        'seMjesec
        '
        Me.seMjesec.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.EnterMoveNextControl = True
        Me.seMjesec.Location = New System.Drawing.Point(147, 62)
        Me.seMjesec.Name = "seMjesec"
        Me.seMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.seMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.seMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.seMjesec.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.seMjesec.Properties.IsFloatValue = False
        Me.seMjesec.Properties.Mask.EditMask = "N00"
        Me.seMjesec.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.seMjesec.Properties.MaxLength = 8
        Me.seMjesec.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.seMjesec.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seMjesec.Size = New System.Drawing.Size(85, 20)
        Me.seMjesec.TabIndex = 60
        '
        'btnNewSave
        '
        Me.btnNewSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewSave.Location = New System.Drawing.Point(224, 148)
        Me.btnNewSave.Name = "btnNewSave"
        Me.btnNewSave.Size = New System.Drawing.Size(67, 27)
        Me.btnNewSave.TabIndex = 63
        Me.btnNewSave.Text = "save"
        '
        'btnNewCancel
        '
        Me.btnNewCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewCancel.Location = New System.Drawing.Point(5, 148)
        Me.btnNewCancel.Name = "btnNewCancel"
        Me.btnNewCancel.Size = New System.Drawing.Size(67, 27)
        Me.btnNewCancel.TabIndex = 64
        Me.btnNewCancel.Text = "cancel"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(896, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 66
        '
        'PrintGControl
        '
        '
        '
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Example Software"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Kontni Plan"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Kontni Plan"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Kontni Plan"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GCStavke
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'GCBrojilo
        '
        Me.GCBrojilo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCBrojilo.Location = New System.Drawing.Point(12, 220)
        Me.GCBrojilo.MainView = Me.GVBrojilo
        Me.GCBrojilo.Name = "GCBrojilo"
        Me.GCBrojilo.Size = New System.Drawing.Size(173, 432)
        Me.GCBrojilo.TabIndex = 67
        Me.GCBrojilo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVBrojilo})
        '
        'GVBrojilo
        '
        Me.GVBrojilo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBROJILO})
        Me.GVBrojilo.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVBrojilo.GridControl = Me.GCBrojilo
        Me.GVBrojilo.Name = "GVBrojilo"
        Me.GVBrojilo.OptionsBehavior.ReadOnly = True
        Me.GVBrojilo.OptionsCustomization.AllowGroup = False
        Me.GVBrojilo.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVBrojilo.OptionsLayout.StoreAllOptions = True
        Me.GVBrojilo.OptionsLayout.StoreAppearance = True
        Me.GVBrojilo.OptionsView.ShowAutoFilterRow = True
        Me.GVBrojilo.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVBrojilo.OptionsView.ShowGroupPanel = False
        Me.GVBrojilo.OptionsView.ShowIndicator = False
        '
        'colBROJILO
        '
        Me.colBROJILO.FieldName = "BROJILO"
        Me.colBROJILO.Name = "colBROJILO"
        Me.colBROJILO.OptionsColumn.AllowEdit = False
        Me.colBROJILO.OptionsColumn.AllowFocus = False
        Me.colBROJILO.OptionsColumn.FixedWidth = True
        Me.colBROJILO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colBROJILO.Visible = True
        Me.colBROJILO.VisibleIndex = 0
        Me.colBROJILO.Width = 40
        '
        'lblInfo
        '
        Me.lblInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblInfo.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblInfo.Appearance.Options.UseFont = True
        Me.lblInfo.Appearance.Options.UseForeColor = True
        Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInfo.Location = New System.Drawing.Point(914, 82)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(20, 13)
        Me.lblInfo.TabIndex = 68
        Me.lblInfo.Text = "Info"
        '
        'IndividualnaPotrosnjaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.GCBrojilo)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.GPNew)
        Me.Controls.Add(Me.GPStavka)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCStavke)
        Me.Controls.Add(Me.GCObjekti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(986, 694)
        Me.Name = "IndividualnaPotrosnjaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IndividualnaPotrošnjaForm"
        CType(Me.GCObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVObjekti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVStavke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPStavka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPStavka.ResumeLayout(False)
        Me.GPStavka.PerformLayout()
        CType(Me.cboVrstaUsluge2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStanje5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStanje4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStanje3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStanje2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPNew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPNew.ResumeLayout(False)
        Me.GPNew.PerformLayout()
        CType(Me.cboVrstaUsluge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsluga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCBrojilo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVBrojilo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GCObjekti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVObjekti As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ObjekatID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_ObjekatNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCStavke As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVStavke As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents col_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Mjesec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Godina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Uredjaj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents col_Stanje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Stanje2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Stanje3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GPStavka As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceStanje3 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceStanje2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceStanje As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblStanje3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStanje2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStanje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GPNew As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnNewSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNewCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seMjesec As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents col_Stanje4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Stanje5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblStanje5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStanje4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceStanje5 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceStanje4 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents col_Poslovni As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Ugovor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_Partner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblUsluga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUsluga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboVrstaUsluge As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboVrstaUsluge2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GCBrojilo As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVBrojilo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBROJILO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
End Class
