<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchPlacanjeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TouchPlacanjeForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.GCNacinaPlacanja = New DevExpress.XtraEditors.GroupControl()
        Me.pnlNarudzbe = New DevExpress.XtraEditors.PanelControl()
        Me.btnSplitChk = New DevExpress.XtraEditors.CheckButton()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrisiParntera = New DevExpress.XtraEditors.SimpleButton()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.btnPartner = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.chkPoGrupi = New DevExpress.XtraEditors.CheckButton()
        Me.chkPoNaruzbi = New DevExpress.XtraEditors.CheckButton()
        Me.GCC = New DevExpress.XtraGrid.GridControl()
        Me.gView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_POS_KASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_VPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_MPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POREZPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_TARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_DODATNIOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAGP_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_STOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKONOBAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_USERID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTRACUNICA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_POPUSTOPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_OTACID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_STATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btn200 = New DevExpress.XtraEditors.SimpleButton()
        Me.GCPlacanje = New DevExpress.XtraEditors.GroupControl()
        Me.lblBrojSobe = New DevExpress.XtraEditors.LabelControl()
        Me.lblPossID = New DevExpress.XtraEditors.LabelControl()
        Me.btnNaSobu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDELA = New DevExpress.XtraEditors.SimpleButton()
        Me.lbnKupacA = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupacA = New DevExpress.XtraEditors.TextEdit()
        Me.btnPartnerA = New DevExpress.XtraEditors.SimpleButton()
        Me.btn005 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn01 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn02 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn05 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintRacun = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkaziRacun = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOdgodjenoChk = New DevExpress.XtraEditors.CheckButton()
        Me.lblKusur = New DevExpress.XtraEditors.LabelControl()
        Me.lblUplaćeno = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznosRacuna = New DevExpress.XtraEditors.LabelControl()
        Me.btnDEL = New DevExpress.XtraEditors.SimpleButton()
        Me.ceKusur = New DevExpress.XtraEditors.CalcEdit()
        Me.ceUplaceno = New DevExpress.XtraEditors.CalcEdit()
        Me.ceIznosRacuna = New DevExpress.XtraEditors.CalcEdit()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn20 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn50 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn100 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn10 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCNacinaPlacanja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlNarudzbe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNarudzbe.SuspendLayout()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPlacanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPlacanje.SuspendLayout()
        CType(Me.txtKupacA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKusur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceUplaceno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIznosRacuna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(764, 10)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(48, 48)
        Me.PictureEdit1.TabIndex = 2
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(815, 10)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ReadOnly = True
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Size = New System.Drawing.Size(48, 48)
        Me.PictureEdit2.TabIndex = 3
        '
        'GCNacinaPlacanja
        '
        Me.GCNacinaPlacanja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCNacinaPlacanja.Location = New System.Drawing.Point(5, 24)
        Me.GCNacinaPlacanja.LookAndFeel.SkinName = "Darkroom"
        Me.GCNacinaPlacanja.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GCNacinaPlacanja.Name = "GCNacinaPlacanja"
        Me.GCNacinaPlacanja.Size = New System.Drawing.Size(149, 433)
        Me.GCNacinaPlacanja.TabIndex = 4
        Me.GCNacinaPlacanja.Text = "GCNacinaPlacanja"
        '
        'pnlNarudzbe
        '
        Me.pnlNarudzbe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlNarudzbe.Controls.Add(Me.btnSplitChk)
        Me.pnlNarudzbe.Controls.Add(Me.PictureEdit2)
        Me.pnlNarudzbe.Controls.Add(Me.lbnKupac)
        Me.pnlNarudzbe.Controls.Add(Me.PictureEdit1)
        Me.pnlNarudzbe.Controls.Add(Me.btnBrisiParntera)
        Me.pnlNarudzbe.Controls.Add(Me.txtKupac)
        Me.pnlNarudzbe.Controls.Add(Me.btnPartner)
        Me.pnlNarudzbe.Controls.Add(Me.btnPrint)
        Me.pnlNarudzbe.Controls.Add(Me.btnOtkazi)
        Me.pnlNarudzbe.Controls.Add(Me.chkPoGrupi)
        Me.pnlNarudzbe.Controls.Add(Me.chkPoNaruzbi)
        Me.pnlNarudzbe.Controls.Add(Me.GCC)
        Me.pnlNarudzbe.Location = New System.Drawing.Point(289, 106)
        Me.pnlNarudzbe.Name = "pnlNarudzbe"
        Me.pnlNarudzbe.Size = New System.Drawing.Size(868, 462)
        Me.pnlNarudzbe.TabIndex = 5
        Me.pnlNarudzbe.Visible = False
        '
        'btnSplitChk
        '
        Me.btnSplitChk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSplitChk.ImageOptions.Image = CType(resources.GetObject("btnSplitChk.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSplitChk.Location = New System.Drawing.Point(469, 407)
        Me.btnSplitChk.Name = "btnSplitChk"
        Me.btnSplitChk.Size = New System.Drawing.Size(110, 50)
        Me.btnSplitChk.TabIndex = 39
        Me.btnSplitChk.TabStop = False
        Me.btnSplitChk.Text = "btnSplitChk"
        '
        'lbnKupac
        '
        Me.lbnKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKupac.Appearance.Options.UseFont = True
        Me.lbnKupac.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKupac.Location = New System.Drawing.Point(131, 43)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(252, 19)
        Me.lbnKupac.TabIndex = 38
        Me.lbnKupac.Text = "lbnKupac"
        '
        'btnBrisiParntera
        '
        Me.btnBrisiParntera.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnBrisiParntera.Appearance.Options.UseFont = True
        Me.btnBrisiParntera.Location = New System.Drawing.Point(431, 5)
        Me.btnBrisiParntera.Name = "btnBrisiParntera"
        Me.btnBrisiParntera.Size = New System.Drawing.Size(72, 57)
        Me.btnBrisiParntera.TabIndex = 37
        Me.btnBrisiParntera.Text = "DEL"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(131, 5)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKupac.Properties.Appearance.Options.UseFont = True
        Me.txtKupac.Size = New System.Drawing.Size(152, 26)
        Me.txtKupac.TabIndex = 36
        '
        'btnPartner
        '
        Me.btnPartner.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPartner.Appearance.Options.UseFont = True
        Me.btnPartner.Location = New System.Drawing.Point(6, 5)
        Me.btnPartner.Name = "btnPartner"
        Me.btnPartner.Size = New System.Drawing.Size(119, 57)
        Me.btnPartner.TabIndex = 35
        Me.btnPartner.Text = "PartnerA"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(753, 407)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(110, 50)
        Me.btnPrint.TabIndex = 11
        Me.btnPrint.Text = "btnPrint"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.ImageOptions.Image = CType(resources.GetObject("btnOtkazi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOtkazi.Location = New System.Drawing.Point(637, 407)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(110, 50)
        Me.btnOtkazi.TabIndex = 10
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'chkPoGrupi
        '
        Me.chkPoGrupi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPoGrupi.GroupIndex = 0
        Me.chkPoGrupi.Location = New System.Drawing.Point(122, 407)
        Me.chkPoGrupi.Name = "chkPoGrupi"
        Me.chkPoGrupi.Size = New System.Drawing.Size(110, 50)
        Me.chkPoGrupi.TabIndex = 9
        Me.chkPoGrupi.TabStop = False
        Me.chkPoGrupi.Text = "chkPoGrupi"
        '
        'chkPoNaruzbi
        '
        Me.chkPoNaruzbi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPoNaruzbi.Checked = True
        Me.chkPoNaruzbi.GroupIndex = 0
        Me.chkPoNaruzbi.Location = New System.Drawing.Point(6, 407)
        Me.chkPoNaruzbi.Name = "chkPoNaruzbi"
        Me.chkPoNaruzbi.Size = New System.Drawing.Size(110, 50)
        Me.chkPoNaruzbi.TabIndex = 8
        Me.chkPoNaruzbi.Text = "chkPoNaruzbi"
        '
        'GCC
        '
        Me.GCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCC.Location = New System.Drawing.Point(6, 68)
        Me.GCC.MainView = Me.gView
        Me.GCC.Name = "GCC"
        Me.GCC.Size = New System.Drawing.Size(855, 333)
        Me.GCC.TabIndex = 7
        Me.GCC.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gView})
        '
        'gView
        '
        Me.gView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_POS_KASA, Me.colRMZ_ID, Me.colRMZ_DOK, Me.colRMS_SIFRA, Me.colART_NAZIV, Me.colRMS_IZLAZ, Me.colRMS_NC, Me.colRMS_MARZA, Me.colRMS_VPC, Me.colRMS_POREZ, Me.colRMS_MPC, Me.colRMS_IZLAZMPV, Me.colRMS_POREZPOS, Me.colRMS_TARIFA, Me.colRMS_DODATNIOPIS, Me.colAGP_NAZIV, Me.colRMZ_POS_STOL, Me.colKONOBAR, Me.colRMZ_USERID, Me.colRMS_POPUSTPOS, Me.colRMS_POPUSTV, Me.colRMS_POPUSTRACUNICA, Me.colRMS_POPUSTOPIS, Me.colRMS_OTACID, Me.colRMS_STATUS, Me.colRMS_ID})
        Me.gView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gView.GridControl = Me.GCC
        Me.gView.GroupCount = 1
        Me.gView.Name = "gView"
        Me.gView.OptionsBehavior.AutoExpandAllGroups = True
        Me.gView.OptionsBehavior.FocusLeaveOnTab = True
        Me.gView.OptionsCustomization.AllowColumnMoving = False
        Me.gView.OptionsCustomization.AllowFilter = False
        Me.gView.OptionsNavigation.UseTabKey = False
        Me.gView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gView.OptionsView.ShowFooter = True
        Me.gView.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.gView.OptionsView.ShowIndicator = False
        Me.gView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRMZ_POS_KASA
        '
        Me.colRMZ_POS_KASA.FieldName = "RMZ_POS_KASA"
        Me.colRMZ_POS_KASA.Name = "colRMZ_POS_KASA"
        Me.colRMZ_POS_KASA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_KASA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_KASA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 0
        '
        'colRMS_SIFRA
        '
        Me.colRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.colRMS_SIFRA.MinWidth = 55
        Me.colRMS_SIFRA.Name = "colRMS_SIFRA"
        Me.colRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.colRMS_SIFRA.OptionsColumn.AllowFocus = False
        Me.colRMS_SIFRA.Visible = True
        Me.colRMS_SIFRA.VisibleIndex = 0
        Me.colRMS_SIFRA.Width = 89
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.MinWidth = 80
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        Me.colART_NAZIV.Width = 219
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
        Me.colRMS_IZLAZ.OptionsColumn.FixedWidth = True
        Me.colRMS_IZLAZ.Visible = True
        Me.colRMS_IZLAZ.VisibleIndex = 2
        Me.colRMS_IZLAZ.Width = 80
        '
        'colRMS_NC
        '
        Me.colRMS_NC.FieldName = "RMS_NC"
        Me.colRMS_NC.Name = "colRMS_NC"
        Me.colRMS_NC.OptionsColumn.AllowEdit = False
        Me.colRMS_NC.OptionsColumn.AllowFocus = False
        Me.colRMS_NC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_MARZA
        '
        Me.colRMS_MARZA.FieldName = "RMS_MARZA"
        Me.colRMS_MARZA.Name = "colRMS_MARZA"
        Me.colRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.colRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.colRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_VPC
        '
        Me.colRMS_VPC.FieldName = "RMS_VPC"
        Me.colRMS_VPC.Name = "colRMS_VPC"
        Me.colRMS_VPC.OptionsColumn.AllowEdit = False
        Me.colRMS_VPC.OptionsColumn.AllowFocus = False
        Me.colRMS_VPC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POREZ
        '
        Me.colRMS_POREZ.FieldName = "RMS_POREZ"
        Me.colRMS_POREZ.Name = "colRMS_POREZ"
        Me.colRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZ.OptionsColumn.ShowInCustomizationForm = False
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
        Me.colRMS_MPC.OptionsColumn.FixedWidth = True
        Me.colRMS_MPC.Visible = True
        Me.colRMS_MPC.VisibleIndex = 3
        Me.colRMS_MPC.Width = 90
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMS_IZLAZMPV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.OptionsColumn.FixedWidth = True
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", 0D)})
        Me.colRMS_IZLAZMPV.Tag = 0D
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 5
        Me.colRMS_IZLAZMPV.Width = 98
        '
        'colRMS_POREZPOS
        '
        Me.colRMS_POREZPOS.FieldName = "RMS_POREZPOS"
        Me.colRMS_POREZPOS.Name = "colRMS_POREZPOS"
        Me.colRMS_POREZPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POREZPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POREZPOS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_TARIFA
        '
        Me.colRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.colRMS_TARIFA.Name = "colRMS_TARIFA"
        Me.colRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.colRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.colRMS_TARIFA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_DODATNIOPIS
        '
        Me.colRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.Name = "colRMS_DODATNIOPIS"
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_DODATNIOPIS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colAGP_NAZIV
        '
        Me.colAGP_NAZIV.FieldName = "AGP_NAZIV"
        Me.colAGP_NAZIV.Name = "colAGP_NAZIV"
        Me.colAGP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colAGP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colAGP_NAZIV.OptionsColumn.ShowInCustomizationForm = False
        Me.colAGP_NAZIV.Visible = True
        Me.colAGP_NAZIV.VisibleIndex = 7
        '
        'colRMZ_POS_STOL
        '
        Me.colRMZ_POS_STOL.FieldName = "RMZ_POS_STOL"
        Me.colRMZ_POS_STOL.Name = "colRMZ_POS_STOL"
        Me.colRMZ_POS_STOL.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_STOL.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_STOL.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_POS_STOL.Visible = True
        Me.colRMZ_POS_STOL.VisibleIndex = 6
        '
        'colKONOBAR
        '
        Me.colKONOBAR.FieldName = "KONOBAR"
        Me.colKONOBAR.Name = "colKONOBAR"
        Me.colKONOBAR.OptionsColumn.AllowEdit = False
        Me.colKONOBAR.OptionsColumn.AllowFocus = False
        Me.colKONOBAR.OptionsColumn.ShowInCustomizationForm = False
        Me.colKONOBAR.Visible = True
        Me.colKONOBAR.VisibleIndex = 8
        '
        'colRMZ_USERID
        '
        Me.colRMZ_USERID.FieldName = "RMZ_USERID"
        Me.colRMZ_USERID.Name = "colRMZ_USERID"
        Me.colRMZ_USERID.OptionsColumn.AllowEdit = False
        Me.colRMZ_USERID.OptionsColumn.AllowFocus = False
        Me.colRMZ_USERID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POPUSTPOS
        '
        Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTPOS.Visible = True
        Me.colRMS_POPUSTPOS.VisibleIndex = 4
        '
        'colRMS_POPUSTV
        '
        Me.colRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.colRMS_POPUSTV.Name = "colRMS_POPUSTV"
        Me.colRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTV.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POPUSTRACUNICA
        '
        Me.colRMS_POPUSTRACUNICA.FieldName = "RMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.Name = "colRMS_POPUSTRACUNICA"
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTRACUNICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_POPUSTOPIS
        '
        Me.colRMS_POPUSTOPIS.FieldName = "RMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.Name = "colRMS_POPUSTOPIS"
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowEdit = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.AllowFocus = False
        Me.colRMS_POPUSTOPIS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_OTACID
        '
        Me.colRMS_OTACID.FieldName = "RMS_OTACID"
        Me.colRMS_OTACID.Name = "colRMS_OTACID"
        Me.colRMS_OTACID.OptionsColumn.AllowEdit = False
        Me.colRMS_OTACID.OptionsColumn.AllowFocus = False
        Me.colRMS_OTACID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_STATUS
        '
        Me.colRMS_STATUS.FieldName = "RMS_STATUS"
        Me.colRMS_STATUS.Name = "colRMS_STATUS"
        Me.colRMS_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMS_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMS_STATUS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMS_ID
        '
        Me.colRMS_ID.FieldName = "RMS_ID"
        Me.colRMS_ID.Name = "colRMS_ID"
        Me.colRMS_ID.OptionsColumn.AllowEdit = False
        Me.colRMS_ID.OptionsColumn.AllowFocus = False
        Me.colRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'btn200
        '
        Me.btn200.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn200.Appearance.Options.UseFont = True
        Me.btn200.Location = New System.Drawing.Point(160, 24)
        Me.btn200.Name = "btn200"
        Me.btn200.Size = New System.Drawing.Size(119, 50)
        Me.btn200.TabIndex = 6
        Me.btn200.Tag = "200"
        Me.btn200.Text = "200"
        '
        'GCPlacanje
        '
        Me.GCPlacanje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPlacanje.Controls.Add(Me.lblBrojSobe)
        Me.GCPlacanje.Controls.Add(Me.lblPossID)
        Me.GCPlacanje.Controls.Add(Me.btnNaSobu)
        Me.GCPlacanje.Controls.Add(Me.btnDELA)
        Me.GCPlacanje.Controls.Add(Me.lbnKupacA)
        Me.GCPlacanje.Controls.Add(Me.txtKupacA)
        Me.GCPlacanje.Controls.Add(Me.btnPartnerA)
        Me.GCPlacanje.Controls.Add(Me.GCNacinaPlacanja)
        Me.GCPlacanje.Controls.Add(Me.btn005)
        Me.GCPlacanje.Controls.Add(Me.btn01)
        Me.GCPlacanje.Controls.Add(Me.btn02)
        Me.GCPlacanje.Controls.Add(Me.btn05)
        Me.GCPlacanje.Controls.Add(Me.btnPrintRacun)
        Me.GCPlacanje.Controls.Add(Me.btnOtkaziRacun)
        Me.GCPlacanje.Controls.Add(Me.btnOdgodjenoChk)
        Me.GCPlacanje.Controls.Add(Me.lblKusur)
        Me.GCPlacanje.Controls.Add(Me.lblUplaćeno)
        Me.GCPlacanje.Controls.Add(Me.lblIznosRacuna)
        Me.GCPlacanje.Controls.Add(Me.btnDEL)
        Me.GCPlacanje.Controls.Add(Me.ceKusur)
        Me.GCPlacanje.Controls.Add(Me.ceUplaceno)
        Me.GCPlacanje.Controls.Add(Me.ceIznosRacuna)
        Me.GCPlacanje.Controls.Add(Me.btn1)
        Me.GCPlacanje.Controls.Add(Me.btn20)
        Me.GCPlacanje.Controls.Add(Me.btn2)
        Me.GCPlacanje.Controls.Add(Me.btn50)
        Me.GCPlacanje.Controls.Add(Me.btn5)
        Me.GCPlacanje.Controls.Add(Me.btn100)
        Me.GCPlacanje.Controls.Add(Me.btn10)
        Me.GCPlacanje.Controls.Add(Me.btn200)
        Me.GCPlacanje.Location = New System.Drawing.Point(4, 4)
        Me.GCPlacanje.Name = "GCPlacanje"
        Me.GCPlacanje.Size = New System.Drawing.Size(868, 462)
        Me.GCPlacanje.TabIndex = 7
        Me.GCPlacanje.Text = "GCPlacanje"
        '
        'lblBrojSobe
        '
        Me.lblBrojSobe.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblBrojSobe.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojSobe.Appearance.Options.UseBackColor = True
        Me.lblBrojSobe.Appearance.Options.UseFont = True
        Me.lblBrojSobe.Location = New System.Drawing.Point(689, 105)
        Me.lblBrojSobe.Name = "lblBrojSobe"
        Me.lblBrojSobe.Size = New System.Drawing.Size(81, 19)
        Me.lblBrojSobe.TabIndex = 44
        Me.lblBrojSobe.Text = "lblBrojSobe"
        Me.lblBrojSobe.Visible = False
        '
        'lblPossID
        '
        Me.lblPossID.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblPossID.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPossID.Appearance.Options.UseBackColor = True
        Me.lblPossID.Appearance.Options.UseFont = True
        Me.lblPossID.Location = New System.Drawing.Point(692, 80)
        Me.lblPossID.Name = "lblPossID"
        Me.lblPossID.Size = New System.Drawing.Size(66, 19)
        Me.lblPossID.TabIndex = 43
        Me.lblPossID.Text = "lblPossID"
        Me.lblPossID.Visible = False
        '
        'btnNaSobu
        '
        Me.btnNaSobu.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnNaSobu.Appearance.Options.UseFont = True
        Me.btnNaSobu.Location = New System.Drawing.Point(668, 24)
        Me.btnNaSobu.Name = "btnNaSobu"
        Me.btnNaSobu.Size = New System.Drawing.Size(119, 50)
        Me.btnNaSobu.TabIndex = 42
        Me.btnNaSobu.Text = "Na sobu"
        '
        'btnDELA
        '
        Me.btnDELA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDELA.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDELA.Appearance.Options.UseFont = True
        Me.btnDELA.Location = New System.Drawing.Point(552, 400)
        Me.btnDELA.Name = "btnDELA"
        Me.btnDELA.Size = New System.Drawing.Size(69, 57)
        Me.btnDELA.TabIndex = 41
        Me.btnDELA.Text = "DEL"
        '
        'lbnKupacA
        '
        Me.lbnKupacA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbnKupacA.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKupacA.Appearance.Options.UseFont = True
        Me.lbnKupacA.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKupacA.Location = New System.Drawing.Point(285, 435)
        Me.lbnKupacA.Name = "lbnKupacA"
        Me.lbnKupacA.Size = New System.Drawing.Size(252, 19)
        Me.lbnKupacA.TabIndex = 40
        Me.lbnKupacA.Text = "lbnKupacA"
        '
        'txtKupacA
        '
        Me.txtKupacA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKupacA.EnterMoveNextControl = True
        Me.txtKupacA.Location = New System.Drawing.Point(285, 400)
        Me.txtKupacA.Name = "txtKupacA"
        Me.txtKupacA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKupacA.Properties.Appearance.Options.UseFont = True
        Me.txtKupacA.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupacA.Size = New System.Drawing.Size(152, 26)
        Me.txtKupacA.TabIndex = 39
        '
        'btnPartnerA
        '
        Me.btnPartnerA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPartnerA.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPartnerA.Appearance.Options.UseFont = True
        Me.btnPartnerA.Location = New System.Drawing.Point(160, 400)
        Me.btnPartnerA.Name = "btnPartnerA"
        Me.btnPartnerA.Size = New System.Drawing.Size(119, 57)
        Me.btnPartnerA.TabIndex = 36
        Me.btnPartnerA.Text = "PartnerA"
        '
        'btn005
        '
        Me.btn005.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn005.Appearance.Options.UseFont = True
        Me.btn005.Location = New System.Drawing.Point(410, 192)
        Me.btn005.Name = "btn005"
        Me.btn005.Size = New System.Drawing.Size(119, 50)
        Me.btn005.TabIndex = 29
        Me.btn005.Tag = "005"
        Me.btn005.Text = "0,05"
        '
        'btn01
        '
        Me.btn01.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn01.Appearance.Options.UseFont = True
        Me.btn01.Location = New System.Drawing.Point(410, 136)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(119, 50)
        Me.btn01.TabIndex = 28
        Me.btn01.Tag = "01"
        Me.btn01.Text = "0,10"
        '
        'btn02
        '
        Me.btn02.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn02.Appearance.Options.UseFont = True
        Me.btn02.Location = New System.Drawing.Point(410, 80)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(119, 50)
        Me.btn02.TabIndex = 27
        Me.btn02.Tag = "02"
        Me.btn02.Text = "0,20"
        '
        'btn05
        '
        Me.btn05.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn05.Appearance.Options.UseFont = True
        Me.btn05.Location = New System.Drawing.Point(410, 24)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(119, 50)
        Me.btn05.TabIndex = 26
        Me.btn05.Tag = "05"
        Me.btn05.Text = "0,50"
        '
        'btnPrintRacun
        '
        Me.btnPrintRacun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintRacun.ImageOptions.Image = CType(resources.GetObject("btnPrintRacun.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintRacun.Location = New System.Drawing.Point(753, 400)
        Me.btnPrintRacun.Name = "btnPrintRacun"
        Me.btnPrintRacun.Size = New System.Drawing.Size(110, 57)
        Me.btnPrintRacun.TabIndex = 25
        Me.btnPrintRacun.Text = "print"
        '
        'btnOtkaziRacun
        '
        Me.btnOtkaziRacun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziRacun.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkaziRacun.ImageOptions.Image = CType(resources.GetObject("btnOtkaziRacun.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOtkaziRacun.Location = New System.Drawing.Point(637, 400)
        Me.btnOtkaziRacun.Name = "btnOtkaziRacun"
        Me.btnOtkaziRacun.Size = New System.Drawing.Size(110, 57)
        Me.btnOtkaziRacun.TabIndex = 24
        Me.btnOtkaziRacun.Text = "otkazilovic"
        '
        'btnOdgodjenoChk
        '
        Me.btnOdgodjenoChk.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOdgodjenoChk.Appearance.Options.UseFont = True
        Me.btnOdgodjenoChk.Appearance.Options.UseTextOptions = True
        Me.btnOdgodjenoChk.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnOdgodjenoChk.Location = New System.Drawing.Point(543, 24)
        Me.btnOdgodjenoChk.Name = "btnOdgodjenoChk"
        Me.btnOdgodjenoChk.Size = New System.Drawing.Size(119, 50)
        Me.btnOdgodjenoChk.TabIndex = 23
        Me.btnOdgodjenoChk.Text = "Odgođeno plaćanje"
        '
        'lblKusur
        '
        Me.lblKusur.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKusur.Appearance.Options.UseFont = True
        Me.lblKusur.Location = New System.Drawing.Point(176, 342)
        Me.lblKusur.Name = "lblKusur"
        Me.lblKusur.Size = New System.Drawing.Size(44, 19)
        Me.lblKusur.TabIndex = 22
        Me.lblKusur.Text = "kusuR"
        '
        'lblUplaćeno
        '
        Me.lblUplaćeno.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUplaćeno.Appearance.Options.UseFont = True
        Me.lblUplaćeno.Location = New System.Drawing.Point(176, 304)
        Me.lblUplaćeno.Name = "lblUplaćeno"
        Me.lblUplaćeno.Size = New System.Drawing.Size(69, 19)
        Me.lblUplaćeno.TabIndex = 21
        Me.lblUplaćeno.Text = "uplaĆenO"
        '
        'lblIznosRacuna
        '
        Me.lblIznosRacuna.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIznosRacuna.Appearance.Options.UseFont = True
        Me.lblIznosRacuna.Location = New System.Drawing.Point(176, 266)
        Me.lblIznosRacuna.Name = "lblIznosRacuna"
        Me.lblIznosRacuna.Size = New System.Drawing.Size(91, 19)
        Me.lblIznosRacuna.TabIndex = 20
        Me.lblIznosRacuna.Text = "iznos računA"
        '
        'btnDEL
        '
        Me.btnDEL.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDEL.Appearance.Options.UseFont = True
        Me.btnDEL.Location = New System.Drawing.Point(543, 192)
        Me.btnDEL.Name = "btnDEL"
        Me.btnDEL.Size = New System.Drawing.Size(119, 50)
        Me.btnDEL.TabIndex = 19
        Me.btnDEL.Text = "DEL"
        '
        'ceKusur
        '
        Me.ceKusur.Enabled = False
        Me.ceKusur.EnterMoveNextControl = True
        Me.ceKusur.Location = New System.Drawing.Point(285, 334)
        Me.ceKusur.Name = "ceKusur"
        Me.ceKusur.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKusur.Properties.Appearance.Options.UseFont = True
        Me.ceKusur.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKusur.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKusur.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKusur.Properties.AppearanceFocused.Options.UseFont = True
        Me.ceKusur.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKusur.Size = New System.Drawing.Size(119, 32)
        Me.ceKusur.TabIndex = 17
        '
        'ceUplaceno
        '
        Me.ceUplaceno.EnterMoveNextControl = True
        Me.ceUplaceno.Location = New System.Drawing.Point(285, 296)
        Me.ceUplaceno.Name = "ceUplaceno"
        Me.ceUplaceno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceUplaceno.Properties.Appearance.Options.UseFont = True
        Me.ceUplaceno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceUplaceno.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceUplaceno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceUplaceno.Properties.AppearanceFocused.Options.UseFont = True
        Me.ceUplaceno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceUplaceno.Size = New System.Drawing.Size(119, 32)
        Me.ceUplaceno.TabIndex = 16
        '
        'ceIznosRacuna
        '
        Me.ceIznosRacuna.Enabled = False
        Me.ceIznosRacuna.EnterMoveNextControl = True
        Me.ceIznosRacuna.Location = New System.Drawing.Point(285, 258)
        Me.ceIznosRacuna.Name = "ceIznosRacuna"
        Me.ceIznosRacuna.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceIznosRacuna.Properties.Appearance.Options.UseFont = True
        Me.ceIznosRacuna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosRacuna.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceIznosRacuna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosRacuna.Properties.AppearanceFocused.Options.UseFont = True
        Me.ceIznosRacuna.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosRacuna.Size = New System.Drawing.Size(119, 32)
        Me.ceIznosRacuna.TabIndex = 15
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Location = New System.Drawing.Point(285, 192)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(119, 50)
        Me.btn1.TabIndex = 13
        Me.btn1.Tag = "1"
        Me.btn1.Text = "1"
        '
        'btn20
        '
        Me.btn20.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn20.Appearance.Options.UseFont = True
        Me.btn20.Location = New System.Drawing.Point(160, 192)
        Me.btn20.Name = "btn20"
        Me.btn20.Size = New System.Drawing.Size(119, 50)
        Me.btn20.TabIndex = 12
        Me.btn20.Tag = "20"
        Me.btn20.Text = "20"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Location = New System.Drawing.Point(285, 136)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(119, 50)
        Me.btn2.TabIndex = 11
        Me.btn2.Tag = "2"
        Me.btn2.Text = "2"
        '
        'btn50
        '
        Me.btn50.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn50.Appearance.Options.UseFont = True
        Me.btn50.Location = New System.Drawing.Point(160, 136)
        Me.btn50.Name = "btn50"
        Me.btn50.Size = New System.Drawing.Size(119, 50)
        Me.btn50.TabIndex = 10
        Me.btn50.Tag = "50"
        Me.btn50.Text = "50"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Location = New System.Drawing.Point(285, 80)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(119, 50)
        Me.btn5.TabIndex = 9
        Me.btn5.Tag = "5"
        Me.btn5.Text = "5"
        '
        'btn100
        '
        Me.btn100.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn100.Appearance.Options.UseFont = True
        Me.btn100.Location = New System.Drawing.Point(160, 80)
        Me.btn100.Name = "btn100"
        Me.btn100.Size = New System.Drawing.Size(119, 50)
        Me.btn100.TabIndex = 8
        Me.btn100.Tag = "100"
        Me.btn100.Text = "100"
        '
        'btn10
        '
        Me.btn10.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn10.Appearance.Options.UseFont = True
        Me.btn10.Location = New System.Drawing.Point(285, 24)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(119, 50)
        Me.btn10.TabIndex = 7
        Me.btn10.Tag = "10"
        Me.btn10.Text = "10"
        '
        'TouchPlacanjeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(875, 467)
        Me.Controls.Add(Me.GCPlacanje)
        Me.Controls.Add(Me.pnlNarudzbe)
        Me.IconOptions.Icon = CType(resources.GetObject("TouchPlacanjeForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Darkroom"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 490)
        Me.Name = "TouchPlacanjeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TouchPlacanjeForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCNacinaPlacanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlNarudzbe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNarudzbe.ResumeLayout(False)
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPlacanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPlacanje.ResumeLayout(False)
        Me.GCPlacanje.PerformLayout()
        CType(Me.txtKupacA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKusur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceUplaceno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIznosRacuna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GCNacinaPlacanja As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pnlNarudzbe As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_POS_KASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_DODATNIOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPoGrupi As DevExpress.XtraEditors.CheckButton
    Friend WithEvents chkPoNaruzbi As DevExpress.XtraEditors.CheckButton
    Friend WithEvents colRMZ_POS_STOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKONOBAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_USERID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn200 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCPlacanje As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn50 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn100 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceKusur As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceUplaceno As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceIznosRacuna As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKusur As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUplaćeno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIznosRacuna As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOdgodjenoChk As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnPrintRacun As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkaziRacun As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn005 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn01 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn02 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn05 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbnKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrisiParntera As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPartner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTRACUNICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POPUSTOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSplitChk As DevExpress.XtraEditors.CheckButton
    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POREZPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_OTACID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDELA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbnKupacA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKupacA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPartnerA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNaSobu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPossID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojSobe As DevExpress.XtraEditors.LabelControl
End Class
