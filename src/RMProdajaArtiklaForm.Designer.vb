<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMProdajaArtiklaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMProdajaArtiklaForm))
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKUPAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATALOSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOznaka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ROK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_BF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_VOZAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_GARANCIJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpGrupa = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblGrupa = New DevExpress.XtraEditors.LabelControl()
        Me.rgVrstaDok = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtZamjenski = New DevExpress.XtraEditors.TextEdit()
        Me.lblZamjenski = New DevExpress.XtraEditors.LabelControl()
        Me.ceSamoValidniPredracuni = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNaziv = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.rgKnjizeno = New DevExpress.XtraEditors.RadioGroup()
        Me.txtKataloski = New DevExpress.XtraEditors.TextEdit()
        Me.lblKataloski = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOsvjezi = New System.Windows.Forms.Button()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.cePrimalac = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCount = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.lblUpozorenje = New DevExpress.XtraEditors.LabelControl()
        Me.btnZatvori = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpGrupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrstaDok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtZamjenski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSamoValidniPredracuni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgKnjizeno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataloski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePrimalac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(1063, 12)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 8
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 134)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(1074, 414)
        Me.GControl.TabIndex = 6
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colART_SIFRA, Me.colART_NAZIV, Me.colKUPAC, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMS_IZLAZ, Me.colRMS_VPC, Me.colRMS_MPC, Me.colRMS_POPUSTPOS, Me.colART_KATALOSKI, Me.colOznaka, Me.colRMS_ROK, Me.colRMZ_BF, Me.colRMZ_OBRJED, Me.colRMZ_VOZAC, Me.colRMS_GARANCIJA, Me.colART_RANG})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.FocusLeaveOnTab = True
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.FieldName = "SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.FixedWidth = True
        Me.colSKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKLADISTE.Visible = True
        Me.colSKLADISTE.VisibleIndex = 0
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_SIFRA.Visible = True
        Me.colART_SIFRA.VisibleIndex = 1
        Me.colART_SIFRA.Width = 74
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        Me.colART_NAZIV.Width = 157
        '
        'colKUPAC
        '
        Me.colKUPAC.FieldName = "KUPAC"
        Me.colKUPAC.Name = "colKUPAC"
        Me.colKUPAC.OptionsColumn.AllowEdit = False
        Me.colKUPAC.OptionsColumn.AllowFocus = False
        Me.colKUPAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colKUPAC.Visible = True
        Me.colKUPAC.VisibleIndex = 3
        Me.colKUPAC.Width = 150
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 4
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 5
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
        Me.colRMS_IZLAZ.VisibleIndex = 6
        Me.colRMS_IZLAZ.Width = 53
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_VPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_VPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_VPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_VPC.Visible = True
        Me.colRMS_VPC.VisibleIndex = 7
        Me.colRMS_VPC.Width = 53
        '
        'colRMS_MPC
        '
        Me.colRMS_MPC.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_MPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.colRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_MPC.FieldName = "RMS_MPC"
        Me.colRMS_MPC.Name = "colRMS_MPC"
        Me.colRMS_MPC.OptionsColumn.AllowEdit = False
        Me.colRMS_MPC.OptionsColumn.AllowFocus = False
        Me.colRMS_MPC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 8
        Me.colRMS_MPC.Width = 53
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 9
        Me.colRMS_POPUSTPOS.Width = 53
        '
        'colART_KATALOSKI
        '
        Me.colART_KATALOSKI.FieldName = "ART_KATBR"
        Me.colART_KATALOSKI.Name = "colART_KATALOSKI"
        Me.colART_KATALOSKI.OptionsColumn.AllowEdit = False
        Me.colART_KATALOSKI.OptionsColumn.AllowFocus = False
        Me.colART_KATALOSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_KATALOSKI.Visible = True
        Me.colART_KATALOSKI.VisibleIndex = 10
        Me.colART_KATALOSKI.Width = 53
        '
        'colOznaka
        '
        Me.colOznaka.Caption = "oznaka"
        Me.colOznaka.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colOznaka.Name = "colOznaka"
        Me.colOznaka.OptionsColumn.AllowEdit = False
        Me.colOznaka.OptionsColumn.AllowFocus = False
        Me.colOznaka.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colOznaka.Visible = True
        Me.colOznaka.VisibleIndex = 11
        '
        'colRMS_ROK
        '
        Me.colRMS_ROK.Caption = "rok"
        Me.colRMS_ROK.FieldName = "RMS_ROK"
        Me.colRMS_ROK.Name = "colRMS_ROK"
        Me.colRMS_ROK.OptionsColumn.AllowEdit = False
        Me.colRMS_ROK.OptionsColumn.AllowFocus = False
        Me.colRMS_ROK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_BF
        '
        Me.colRMZ_BF.Caption = "bf"
        Me.colRMZ_BF.FieldName = "RMZ_BF"
        Me.colRMZ_BF.Name = "colRMZ_BF"
        Me.colRMZ_BF.OptionsColumn.AllowEdit = False
        Me.colRMZ_BF.OptionsColumn.AllowFocus = False
        Me.colRMZ_BF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.Caption = "obrjed"
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_VOZAC
        '
        Me.colRMZ_VOZAC.Caption = "vozac"
        Me.colRMZ_VOZAC.FieldName = "RMZ_VOZAC"
        Me.colRMZ_VOZAC.Name = "colRMZ_VOZAC"
        Me.colRMZ_VOZAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_VOZAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_VOZAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMS_GARANCIJA
        '
        Me.colRMS_GARANCIJA.FieldName = "RMS_GARANCIJA"
        Me.colRMS_GARANCIJA.Name = "colRMS_GARANCIJA"
        Me.colRMS_GARANCIJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_RANG
        '
        Me.colART_RANG.Caption = "rang"
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'LookUpGrupa
        '
        Me.LookUpGrupa.EnterMoveNextControl = True
        Me.LookUpGrupa.Location = New System.Drawing.Point(121, 9)
        Me.LookUpGrupa.Name = "LookUpGrupa"
        Me.LookUpGrupa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpGrupa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpGrupa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpGrupa.Properties.DropDownRows = 10
        Me.LookUpGrupa.Properties.NullText = ""
        Me.LookUpGrupa.Properties.ShowFooter = False
        Me.LookUpGrupa.Properties.ShowHeader = False
        Me.LookUpGrupa.Size = New System.Drawing.Size(256, 20)
        Me.LookUpGrupa.TabIndex = 2
        '
        'lblGrupa
        '
        Me.lblGrupa.Location = New System.Drawing.Point(15, 12)
        Me.lblGrupa.Name = "lblGrupa"
        Me.lblGrupa.Size = New System.Drawing.Size(39, 13)
        Me.lblGrupa.TabIndex = 1
        Me.lblGrupa.Text = "lblGrupa"
        '
        'rgVrstaDok
        '
        Me.rgVrstaDok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgVrstaDok.EditValue = CType(2, Byte)
        Me.rgVrstaDok.EnterMoveNextControl = True
        Me.rgVrstaDok.Location = New System.Drawing.Point(790, 5)
        Me.rgVrstaDok.Name = "rgVrstaDok"
        Me.rgVrstaDok.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaDok.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaDok.Properties.Columns = 2
        Me.rgVrstaDok.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "fakTurE"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "preracuni")})
        Me.rgVrstaDok.Size = New System.Drawing.Size(200, 29)
        Me.rgVrstaDok.TabIndex = 12
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.txtZamjenski)
        Me.PanelControl1.Controls.Add(Me.lblZamjenski)
        Me.PanelControl1.Controls.Add(Me.ceSamoValidniPredracuni)
        Me.PanelControl1.Controls.Add(Me.txtNaziv)
        Me.PanelControl1.Controls.Add(Me.lblNaziv)
        Me.PanelControl1.Controls.Add(Me.rgKnjizeno)
        Me.PanelControl1.Controls.Add(Me.txtKataloski)
        Me.PanelControl1.Controls.Add(Me.LookUpGrupa)
        Me.PanelControl1.Controls.Add(Me.lblGrupa)
        Me.PanelControl1.Controls.Add(Me.rgVrstaDok)
        Me.PanelControl1.Controls.Add(Me.lblKataloski)
        Me.PanelControl1.Controls.Add(Me.txtSifra)
        Me.PanelControl1.Controls.Add(Me.lblSifra)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1004, 90)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.TabStop = True
        '
        'txtZamjenski
        '
        Me.txtZamjenski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZamjenski.EnterMoveNextControl = True
        Me.txtZamjenski.Location = New System.Drawing.Point(628, 62)
        Me.txtZamjenski.Name = "txtZamjenski"
        Me.txtZamjenski.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZamjenski.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZamjenski.Properties.MaxLength = 20
        Me.txtZamjenski.Size = New System.Drawing.Size(156, 20)
        Me.txtZamjenski.TabIndex = 10
        '
        'lblZamjenski
        '
        Me.lblZamjenski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZamjenski.Location = New System.Drawing.Point(628, 43)
        Me.lblZamjenski.Name = "lblZamjenski"
        Me.lblZamjenski.Size = New System.Drawing.Size(57, 13)
        Me.lblZamjenski.TabIndex = 9
        Me.lblZamjenski.Text = "lblZamjenski"
        '
        'ceSamoValidniPredracuni
        '
        Me.ceSamoValidniPredracuni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ceSamoValidniPredracuni.Enabled = False
        Me.ceSamoValidniPredracuni.EnterMoveNextControl = True
        Me.ceSamoValidniPredracuni.Location = New System.Drawing.Point(788, 40)
        Me.ceSamoValidniPredracuni.Name = "ceSamoValidniPredracuni"
        Me.ceSamoValidniPredracuni.Properties.Caption = "ceSamoValidniPredracuni"
        Me.ceSamoValidniPredracuni.Size = New System.Drawing.Size(202, 19)
        Me.ceSamoValidniPredracuni.TabIndex = 13
        '
        'txtNaziv
        '
        Me.txtNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNaziv.EnterMoveNextControl = True
        Me.txtNaziv.Location = New System.Drawing.Point(283, 62)
        Me.txtNaziv.Name = "txtNaziv"
        Me.txtNaziv.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNaziv.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNaziv.Properties.MaxLength = 100
        Me.txtNaziv.Size = New System.Drawing.Size(339, 20)
        Me.txtNaziv.TabIndex = 8
        '
        'lblNaziv
        '
        Me.lblNaziv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNaziv.Location = New System.Drawing.Point(283, 43)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 7
        Me.lblNaziv.Text = "lblNaziv"
        '
        'rgKnjizeno
        '
        Me.rgKnjizeno.EditValue = CType(1, Short)
        Me.rgKnjizeno.EnterMoveNextControl = True
        Me.rgKnjizeno.Location = New System.Drawing.Point(471, 5)
        Me.rgKnjizeno.Name = "rgKnjizeno"
        Me.rgKnjizeno.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgKnjizeno.Properties.Appearance.Options.UseBackColor = True
        Me.rgKnjizeno.Properties.Columns = 3
        Me.rgKnjizeno.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "knjiZenO"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "neknjizeNO"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "svE")})
        Me.rgKnjizeno.Size = New System.Drawing.Size(313, 29)
        Me.rgKnjizeno.TabIndex = 11
        '
        'txtKataloski
        '
        Me.txtKataloski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKataloski.EnterMoveNextControl = True
        Me.txtKataloski.Location = New System.Drawing.Point(121, 62)
        Me.txtKataloski.Name = "txtKataloski"
        Me.txtKataloski.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKataloski.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKataloski.Properties.MaxLength = 30
        Me.txtKataloski.Size = New System.Drawing.Size(156, 20)
        Me.txtKataloski.TabIndex = 6
        '
        'lblKataloski
        '
        Me.lblKataloski.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKataloski.Location = New System.Drawing.Point(121, 43)
        Me.lblKataloski.Name = "lblKataloski"
        Me.lblKataloski.Size = New System.Drawing.Size(52, 13)
        Me.lblKataloski.TabIndex = 5
        Me.lblKataloski.Text = "lblKataloski"
        '
        'txtSifra
        '
        Me.txtSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(15, 62)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(100, 20)
        Me.txtSifra.TabIndex = 4
        '
        'lblSifra
        '
        Me.lblSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSifra.Location = New System.Drawing.Point(15, 43)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 3
        Me.lblSifra.Text = "lblSifra"
        '
        'btnOsvjezi
        '
        Me.btnOsvjezi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOsvjezi.Image = CType(resources.GetObject("btnOsvjezi.Image"), System.Drawing.Image)
        Me.btnOsvjezi.Location = New System.Drawing.Point(1022, 38)
        Me.btnOsvjezi.Name = "btnOsvjezi"
        Me.btnOsvjezi.Size = New System.Drawing.Size(64, 64)
        Me.btnOsvjezi.TabIndex = 4
        Me.btnOsvjezi.UseVisualStyleBackColor = True
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(133, 108)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 13
        Me.txtPartner.Size = New System.Drawing.Size(100, 20)
        Me.txtPartner.TabIndex = 2
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(50, 111)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 1
        Me.lblPartner.Text = "lblPartner"
        '
        'lbnPartner
        '
        Me.lbnPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPartner.Appearance.Options.UseFont = True
        Me.lbnPartner.Location = New System.Drawing.Point(239, 111)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 3
        Me.lbnPartner.Text = "lbnPartner"
        '
        'cePrimalac
        '
        Me.cePrimalac.EnterMoveNextControl = True
        Me.cePrimalac.Location = New System.Drawing.Point(20, 108)
        Me.cePrimalac.Name = "cePrimalac"
        Me.cePrimalac.Properties.Caption = " "
        Me.cePrimalac.Size = New System.Drawing.Size(24, 19)
        Me.cePrimalac.TabIndex = 5
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCount.Appearance.Options.UseTextOptions = True
        Me.lblCount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCount.Location = New System.Drawing.Point(1000, 114)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(83, 14)
        Me.lblCount.TabIndex = 9
        Me.lblCount.Text = "lblCount"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Artikal Info"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "lorneTra EDI - Artikal Info"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Artikal Info"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "lorneTra EDI - Artikal Info"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Landscape = True
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'SaveFD
        '
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUpozorenje.Location = New System.Drawing.Point(626, 111)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(412, 17)
        Me.lblUpozorenje.TabIndex = 10
        Me.lblUpozorenje.Text = "lblUpozorenje"
        '
        'btnZatvori
        '
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(1024, 10)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(33, 27)
        Me.btnZatvori.TabIndex = 13
        Me.btnZatvori.Text = "btnZatvori"
        Me.btnZatvori.Visible = False
        '
        'RMProdajaArtiklaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 560)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.lblUpozorenje)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.cePrimalac)
        Me.Controls.Add(Me.lbnPartner)
        Me.Controls.Add(Me.txtPartner)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.btnOsvjezi)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.cboOpcije)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("RMProdajaArtiklaForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 540)
        Me.Name = "RMProdajaArtiklaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RMProdajaArtiklaForm"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpGrupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrstaDok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtZamjenski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSamoValidniPredracuni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNaziv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgKnjizeno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataloski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePrimalac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATALOSKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LookUpGrupa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblGrupa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgVrstaDok As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtNaziv As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKataloski As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKataloski As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOsvjezi As System.Windows.Forms.Button
    Friend WithEvents txtPartner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgKnjizeno As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lbnPartner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSamoValidniPredracuni As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePrimalac As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colKUPAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtZamjenski As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblZamjenski As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblUpozorenje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnZatvori As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colOznaka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_BF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VOZAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_GARANCIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANG As DevExpress.XtraGrid.Columns.GridColumn
End Class
