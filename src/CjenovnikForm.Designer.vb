Partial Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenovnikForm))
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrisi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVrati = New DevExpress.XtraEditors.SimpleButton()
        Me.TLV = New DevExpress.XtraTreeList.TreeList()
        Me.tlvSKL_ID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvSKL_NAZIV = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvVrstaPrava = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.tlvParentID = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.imageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSKC_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_JM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_NC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTAR_POSTO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MINKOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MAXKOL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_AKTIVNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_OPIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_POS_APOTEKACIJENABEZ = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_POS_UDIOZAVODA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_ATRAKTIVANOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_ATRAKTIVANDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_HAPPYHOUR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRUPA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKategorija = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUvoznik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZemljaPorijekla = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_PAKOVANJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_VRSTA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_MINMARZA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_ZAMJENSKI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_CARINSKATARIFA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_ROKDATUM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_VS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_DATUMPRIJAVE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKC_WEB_IDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GCStavka = New DevExpress.XtraEditors.GroupControl()
        Me.ceDozvoljeniUlazi = New DevExpress.XtraEditors.CheckEdit()
        Me.deRok = New DevExpress.XtraEditors.DateEdit()
        Me.lblRok = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinMarza = New DevExpress.XtraEditors.LabelControl()
        Me.ceMinMarza = New DevExpress.XtraEditors.CalcEdit()
        Me.txtRabbit = New DevExpress.XtraEditors.TextEdit()
        Me.ceNC = New DevExpress.XtraEditors.CalcEdit()
        Me.lblUdioZavoda = New DevExpress.XtraEditors.LabelControl()
        Me.ceudioZavoda = New DevExpress.XtraEditors.CalcEdit()
        Me.lblApotekaCijenaBez = New DevExpress.XtraEditors.LabelControl()
        Me.ceApotekaCijenaBez = New DevExpress.XtraEditors.CalcEdit()
        Me.ceHappyHour = New DevExpress.XtraEditors.CheckEdit()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblAtraktivanDo = New DevExpress.XtraEditors.LabelControl()
        Me.deAtraktivanDo = New DevExpress.XtraEditors.DateEdit()
        Me.lblAtraktivanOd = New DevExpress.XtraEditors.LabelControl()
        Me.deAtraktivanOd = New DevExpress.XtraEditors.DateEdit()
        Me.lblMaxKol = New DevExpress.XtraEditors.LabelControl()
        Me.ceMaxKol = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMinKol = New DevExpress.XtraEditors.LabelControl()
        Me.ceMinKol = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCijenaSa = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijenaSa = New DevExpress.XtraEditors.CalcEdit()
        Me.cePorez = New DevExpress.XtraEditors.CalcEdit()
        Me.cePorezPos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPorez = New DevExpress.XtraEditors.LabelControl()
        Me.lblCijenaBez = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijenaBez = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMarza = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMarzaPos = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.lblPosto = New DevExpress.XtraEditors.LabelControl()
        Me.lblNC = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponent1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PanelVrati = New DevExpress.XtraEditors.PanelControl()
        Me.GCVrati = New DevExpress.XtraGrid.GridControl()
        Me.GVVrati = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVratiCHK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVratiART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVratiART_KATBR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVratiART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnServisi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCount = New DevExpress.XtraEditors.LabelControl()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.lblSifraAkoJeIma = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCStavka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCStavka.SuspendLayout()
        CType(Me.ceDozvoljeniUlazi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMinMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRabbit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceudioZavoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceApotekaCijenaBez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceHappyHour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deAtraktivanDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deAtraktivanDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deAtraktivanOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deAtraktivanOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMaxKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMinKol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaSa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaBez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarzaPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelVrati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVrati.SuspendLayout()
        CType(Me.GCVrati, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVVrati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(871, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 0
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(852, 557)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 10
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(852, 517)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 9
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnBrisi
        '
        Me.btnBrisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrisi.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnBrisi.Location = New System.Drawing.Point(852, 479)
        Me.btnBrisi.Name = "btnBrisi"
        Me.btnBrisi.Size = New System.Drawing.Size(96, 32)
        Me.btnBrisi.TabIndex = 8
        Me.btnBrisi.Text = "Briši"
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeni.Location = New System.Drawing.Point(852, 441)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 7
        Me.btnIzmjeni.Text = "Izmjeni"
        '
        'btnVrati
        '
        Me.btnVrati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVrati.Location = New System.Drawing.Point(852, 403)
        Me.btnVrati.Name = "btnVrati"
        Me.btnVrati.Size = New System.Drawing.Size(96, 32)
        Me.btnVrati.TabIndex = 6
        Me.btnVrati.Text = "vrati"
        '
        'TLV
        '
        Me.TLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLV.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.tlvSKL_ID, Me.tlvSKL_NAZIV, Me.tlvVrstaPrava, Me.tlvID, Me.tlvParentID})
        Me.TLV.Cursor = System.Windows.Forms.Cursors.Default
        Me.TLV.Location = New System.Drawing.Point(12, 12)
        Me.TLV.Name = "TLV"
        Me.TLV.OptionsBehavior.Editable = False
        Me.TLV.OptionsMenu.EnableColumnMenu = False
        Me.TLV.OptionsMenu.EnableFooterMenu = False
        Me.TLV.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.TLV.OptionsView.ShowColumns = False
        Me.TLV.OptionsView.ShowHorzLines = False
        Me.TLV.OptionsView.ShowIndicator = False
        Me.TLV.OptionsView.ShowVertLines = False
        Me.TLV.SelectImageList = Me.imageCollection1
        Me.TLV.Size = New System.Drawing.Size(223, 577)
        Me.TLV.TabIndex = 0
        '
        'tlvSKL_ID
        '
        Me.tlvSKL_ID.Caption = "TreeListColumn1"
        Me.tlvSKL_ID.FieldName = "SKL_ID"
        Me.tlvSKL_ID.Name = "tlvSKL_ID"
        Me.tlvSKL_ID.OptionsColumn.AllowEdit = False
        Me.tlvSKL_ID.OptionsColumn.AllowFocus = False
        Me.tlvSKL_ID.OptionsColumn.AllowSort = False
        Me.tlvSKL_ID.OptionsColumn.FixedWidth = True
        Me.tlvSKL_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvSKL_NAZIV
        '
        Me.tlvSKL_NAZIV.Caption = "TreeListColumn1"
        Me.tlvSKL_NAZIV.FieldName = "SKL_NAZIV"
        Me.tlvSKL_NAZIV.MinWidth = 34
        Me.tlvSKL_NAZIV.Name = "tlvSKL_NAZIV"
        Me.tlvSKL_NAZIV.OptionsColumn.AllowEdit = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowFocus = False
        Me.tlvSKL_NAZIV.OptionsColumn.AllowSort = False
        Me.tlvSKL_NAZIV.Visible = True
        Me.tlvSKL_NAZIV.VisibleIndex = 0
        '
        'tlvVrstaPrava
        '
        Me.tlvVrstaPrava.Caption = "TreeListColumn1"
        Me.tlvVrstaPrava.FieldName = "VrstaPrava"
        Me.tlvVrstaPrava.Name = "tlvVrstaPrava"
        Me.tlvVrstaPrava.OptionsColumn.AllowEdit = False
        Me.tlvVrstaPrava.OptionsColumn.AllowFocus = False
        Me.tlvVrstaPrava.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvID
        '
        Me.tlvID.Caption = "TreeListColumn1"
        Me.tlvID.FieldName = "ID"
        Me.tlvID.Name = "tlvID"
        Me.tlvID.OptionsColumn.AllowEdit = False
        Me.tlvID.OptionsColumn.AllowFocus = False
        Me.tlvID.OptionsColumn.ShowInCustomizationForm = False
        '
        'tlvParentID
        '
        Me.tlvParentID.Caption = "TreeListColumn1"
        Me.tlvParentID.FieldName = "ParentID"
        Me.tlvParentID.Name = "tlvParentID"
        Me.tlvParentID.OptionsColumn.AllowEdit = False
        Me.tlvParentID.OptionsColumn.AllowFocus = False
        Me.tlvParentID.OptionsColumn.ShowInCustomizationForm = False
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(921, 82)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 33
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 13
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(241, 12)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(605, 577)
        Me.GControl.TabIndex = 15
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKC_SKLADISTE, Me.colSKC_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colSKC_NC, Me.colSKC_CIJENABEZ, Me.colSKC_CIJENASA, Me.colTAR_POSTO, Me.colSKC_MINKOL, Me.colSKC_MAXKOL, Me.colSKC_AKTIVNO, Me.colSKC_OPIS, Me.colSKC_POS_APOTEKACIJENABEZ, Me.colSKC_POS_UDIOZAVODA, Me.colSKC_ATRAKTIVANOD, Me.colSKC_ATRAKTIVANDO, Me.colSKC_HAPPYHOUR, Me.colGRUPA, Me.colKategorija, Me.colProizvodjac, Me.colUvoznik, Me.colZemljaPorijekla, Me.colART_PAKOVANJE, Me.colART_VRSTA, Me.colSKC_MINMARZA, Me.colART_MARKA, Me.colART_RANG, Me.colART_ZAMJENSKI, Me.colART_CARINSKATARIFA, Me.colSKC_ROKDATUM, Me.colSKC_VS, Me.colART_DATUMPRIJAVE, Me.colSKC_WEB_IDE})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupedColumns = True
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colSKC_SKLADISTE
        '
        Me.colSKC_SKLADISTE.FieldName = "SKC_SKLADISTE"
        Me.colSKC_SKLADISTE.Name = "colSKC_SKLADISTE"
        Me.colSKC_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKC_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKC_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_SKLADISTE.Visible = True
        Me.colSKC_SKLADISTE.VisibleIndex = 0
        '
        'colSKC_SIFRA
        '
        Me.colSKC_SIFRA.Caption = "sifra"
        Me.colSKC_SIFRA.FieldName = "SKC_SIFRA"
        Me.colSKC_SIFRA.Name = "colSKC_SIFRA"
        Me.colSKC_SIFRA.OptionsColumn.AllowEdit = False
        Me.colSKC_SIFRA.OptionsColumn.AllowFocus = False
        Me.colSKC_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_SIFRA.Visible = True
        Me.colSKC_SIFRA.VisibleIndex = 1
        '
        'colART_KATBR
        '
        Me.colART_KATBR.Caption = "katbr"
        Me.colART_KATBR.FieldName = "ART_KATBR"
        Me.colART_KATBR.Name = "colART_KATBR"
        Me.colART_KATBR.OptionsColumn.AllowEdit = False
        Me.colART_KATBR.OptionsColumn.AllowFocus = False
        Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.Caption = "naziv"
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 2
        '
        'colART_JM
        '
        Me.colART_JM.Caption = "jm"
        Me.colART_JM.FieldName = "ART_JM"
        Me.colART_JM.Name = "colART_JM"
        Me.colART_JM.OptionsColumn.AllowEdit = False
        Me.colART_JM.OptionsColumn.AllowFocus = False
        Me.colART_JM.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colART_JM.Visible = True
        Me.colART_JM.VisibleIndex = 3
        '
        'colSKC_NC
        '
        Me.colSKC_NC.Caption = "nc"
        Me.colSKC_NC.DisplayFormat.FormatString = "n2"
        Me.colSKC_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_NC.FieldName = "SKC_NC"
        Me.colSKC_NC.Name = "colSKC_NC"
        Me.colSKC_NC.OptionsColumn.AllowEdit = False
        Me.colSKC_NC.OptionsColumn.AllowFocus = False
        Me.colSKC_NC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_NC.Visible = True
        Me.colSKC_NC.VisibleIndex = 4
        '
        'colSKC_CIJENABEZ
        '
        Me.colSKC_CIJENABEZ.Caption = "cijenabez"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENABEZ.FieldName = "SKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.Name = "colSKC_CIJENABEZ"
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_CIJENABEZ.Visible = True
        Me.colSKC_CIJENABEZ.VisibleIndex = 5
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.Caption = "cijenasa"
        Me.colSKC_CIJENASA.DisplayFormat.FormatString = "n2"
        Me.colSKC_CIJENASA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colSKC_CIJENASA.Visible = True
        Me.colSKC_CIJENASA.VisibleIndex = 6
        '
        'colTAR_POSTO
        '
        Me.colTAR_POSTO.Caption = "tarposto"
        Me.colTAR_POSTO.DisplayFormat.FormatString = "n2"
        Me.colTAR_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTAR_POSTO.FieldName = "TAR_POSTO"
        Me.colTAR_POSTO.Name = "colTAR_POSTO"
        Me.colTAR_POSTO.OptionsColumn.AllowEdit = False
        Me.colTAR_POSTO.OptionsColumn.AllowFocus = False
        Me.colTAR_POSTO.Visible = True
        Me.colTAR_POSTO.VisibleIndex = 7
        '
        'colSKC_MINKOL
        '
        Me.colSKC_MINKOL.Caption = "minkol"
        Me.colSKC_MINKOL.DisplayFormat.FormatString = "n2"
        Me.colSKC_MINKOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MINKOL.FieldName = "SKC_MINKOL"
        Me.colSKC_MINKOL.Name = "colSKC_MINKOL"
        Me.colSKC_MINKOL.OptionsColumn.AllowEdit = False
        Me.colSKC_MINKOL.OptionsColumn.AllowFocus = False
        Me.colSKC_MINKOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_MAXKOL
        '
        Me.colSKC_MAXKOL.Caption = "maxkol"
        Me.colSKC_MAXKOL.DisplayFormat.FormatString = "n2"
        Me.colSKC_MAXKOL.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MAXKOL.FieldName = "SKC_MAXKOL"
        Me.colSKC_MAXKOL.Name = "colSKC_MAXKOL"
        Me.colSKC_MAXKOL.OptionsColumn.AllowEdit = False
        Me.colSKC_MAXKOL.OptionsColumn.AllowFocus = False
        Me.colSKC_MAXKOL.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_AKTIVNO
        '
        Me.colSKC_AKTIVNO.Caption = "aktivn"
        Me.colSKC_AKTIVNO.FieldName = "SKC_AKTIVNO"
        Me.colSKC_AKTIVNO.Name = "colSKC_AKTIVNO"
        Me.colSKC_AKTIVNO.OptionsColumn.AllowEdit = False
        Me.colSKC_AKTIVNO.OptionsColumn.AllowFocus = False
        Me.colSKC_AKTIVNO.OptionsColumn.FixedWidth = True
        Me.colSKC_AKTIVNO.Width = 60
        '
        'colSKC_OPIS
        '
        Me.colSKC_OPIS.Caption = "opis"
        Me.colSKC_OPIS.FieldName = "SKC_OPIS"
        Me.colSKC_OPIS.Name = "colSKC_OPIS"
        Me.colSKC_OPIS.OptionsColumn.AllowEdit = False
        Me.colSKC_OPIS.OptionsColumn.AllowFocus = False
        Me.colSKC_OPIS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_POS_APOTEKACIJENABEZ
        '
        Me.colSKC_POS_APOTEKACIJENABEZ.Caption = "apotekacijenabez"
        Me.colSKC_POS_APOTEKACIJENABEZ.DisplayFormat.FormatString = "n2"
        Me.colSKC_POS_APOTEKACIJENABEZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_POS_APOTEKACIJENABEZ.FieldName = "SKC_POS_APOTEKACIJENABEZ"
        Me.colSKC_POS_APOTEKACIJENABEZ.Name = "colSKC_POS_APOTEKACIJENABEZ"
        Me.colSKC_POS_APOTEKACIJENABEZ.OptionsColumn.AllowEdit = False
        Me.colSKC_POS_APOTEKACIJENABEZ.OptionsColumn.AllowFocus = False
        Me.colSKC_POS_APOTEKACIJENABEZ.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_POS_UDIOZAVODA
        '
        Me.colSKC_POS_UDIOZAVODA.Caption = "udiozavoda"
        Me.colSKC_POS_UDIOZAVODA.DisplayFormat.FormatString = "n2"
        Me.colSKC_POS_UDIOZAVODA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_POS_UDIOZAVODA.FieldName = "SKC_POS_UDIOZAVODA"
        Me.colSKC_POS_UDIOZAVODA.Name = "colSKC_POS_UDIOZAVODA"
        Me.colSKC_POS_UDIOZAVODA.OptionsColumn.AllowEdit = False
        Me.colSKC_POS_UDIOZAVODA.OptionsColumn.AllowFocus = False
        Me.colSKC_POS_UDIOZAVODA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_ATRAKTIVANOD
        '
        Me.colSKC_ATRAKTIVANOD.Caption = "atraktivanod"
        Me.colSKC_ATRAKTIVANOD.DisplayFormat.FormatString = "d"
        Me.colSKC_ATRAKTIVANOD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSKC_ATRAKTIVANOD.FieldName = "SKC_ATRAKTIVANOD"
        Me.colSKC_ATRAKTIVANOD.Name = "colSKC_ATRAKTIVANOD"
        Me.colSKC_ATRAKTIVANOD.OptionsColumn.AllowEdit = False
        Me.colSKC_ATRAKTIVANOD.OptionsColumn.AllowFocus = False
        Me.colSKC_ATRAKTIVANOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_ATRAKTIVANOD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        '
        'colSKC_ATRAKTIVANDO
        '
        Me.colSKC_ATRAKTIVANDO.Caption = "atraktivando"
        Me.colSKC_ATRAKTIVANDO.DisplayFormat.FormatString = "d"
        Me.colSKC_ATRAKTIVANDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSKC_ATRAKTIVANDO.FieldName = "SKC_ATRAKTIVANDO"
        Me.colSKC_ATRAKTIVANDO.Name = "colSKC_ATRAKTIVANDO"
        Me.colSKC_ATRAKTIVANDO.OptionsColumn.AllowEdit = False
        Me.colSKC_ATRAKTIVANDO.OptionsColumn.AllowFocus = False
        Me.colSKC_ATRAKTIVANDO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSKC_ATRAKTIVANDO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        '
        'colSKC_HAPPYHOUR
        '
        Me.colSKC_HAPPYHOUR.Caption = "hapyhour"
        Me.colSKC_HAPPYHOUR.FieldName = "SKC_HAPPYHOUR"
        Me.colSKC_HAPPYHOUR.Name = "colSKC_HAPPYHOUR"
        Me.colSKC_HAPPYHOUR.OptionsColumn.AllowEdit = False
        Me.colSKC_HAPPYHOUR.OptionsColumn.AllowFocus = False
        Me.colSKC_HAPPYHOUR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colGRUPA
        '
        Me.colGRUPA.Caption = "grupa"
        Me.colGRUPA.FieldName = "Grupa"
        Me.colGRUPA.Name = "colGRUPA"
        Me.colGRUPA.OptionsColumn.AllowEdit = False
        Me.colGRUPA.OptionsColumn.AllowFocus = False
        Me.colGRUPA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colGRUPA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colKategorija
        '
        Me.colKategorija.Caption = "kategorija"
        Me.colKategorija.FieldName = "Kategorija"
        Me.colKategorija.Name = "colKategorija"
        Me.colKategorija.OptionsColumn.AllowEdit = False
        Me.colKategorija.OptionsColumn.AllowFocus = False
        Me.colKategorija.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colProizvodjac
        '
        Me.colProizvodjac.Caption = "proizv"
        Me.colProizvodjac.FieldName = "Proizvodjac"
        Me.colProizvodjac.Name = "colProizvodjac"
        Me.colProizvodjac.OptionsColumn.AllowEdit = False
        Me.colProizvodjac.OptionsColumn.AllowFocus = False
        Me.colProizvodjac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colUvoznik
        '
        Me.colUvoznik.Caption = "uvoznik"
        Me.colUvoznik.FieldName = "Uvoznik"
        Me.colUvoznik.Name = "colUvoznik"
        Me.colUvoznik.OptionsColumn.AllowEdit = False
        Me.colUvoznik.OptionsColumn.AllowFocus = False
        Me.colUvoznik.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colZemljaPorijekla
        '
        Me.colZemljaPorijekla.Caption = "zemlja"
        Me.colZemljaPorijekla.FieldName = "ZemljaPorijekla"
        Me.colZemljaPorijekla.Name = "colZemljaPorijekla"
        Me.colZemljaPorijekla.OptionsColumn.AllowEdit = False
        Me.colZemljaPorijekla.OptionsColumn.AllowFocus = False
        Me.colZemljaPorijekla.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_PAKOVANJE
        '
        Me.colART_PAKOVANJE.AppearanceCell.Options.UseTextOptions = True
        Me.colART_PAKOVANJE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colART_PAKOVANJE.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_PAKOVANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colART_PAKOVANJE.Caption = "ART_PAKOVANJE"
        Me.colART_PAKOVANJE.DisplayFormat.FormatString = "n2"
        Me.colART_PAKOVANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colART_PAKOVANJE.FieldName = "ART_PAKOVANJE"
        Me.colART_PAKOVANJE.Name = "colART_PAKOVANJE"
        Me.colART_PAKOVANJE.OptionsColumn.AllowEdit = False
        Me.colART_PAKOVANJE.OptionsColumn.AllowFocus = False
        Me.colART_PAKOVANJE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_VRSTA
        '
        Me.colART_VRSTA.Caption = "ART_VRSTA"
        Me.colART_VRSTA.FieldName = "ART_VRSTA"
        Me.colART_VRSTA.Name = "colART_VRSTA"
        Me.colART_VRSTA.OptionsColumn.AllowEdit = False
        Me.colART_VRSTA.OptionsColumn.AllowFocus = False
        '
        'colSKC_MINMARZA
        '
        Me.colSKC_MINMARZA.DisplayFormat.FormatString = "n2"
        Me.colSKC_MINMARZA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSKC_MINMARZA.FieldName = "SKC_MINMARZA"
        Me.colSKC_MINMARZA.Name = "colSKC_MINMARZA"
        Me.colSKC_MINMARZA.OptionsColumn.AllowEdit = False
        Me.colSKC_MINMARZA.OptionsColumn.AllowFocus = False
        Me.colSKC_MINMARZA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_MARKA
        '
        Me.colART_MARKA.FieldName = "ART_MARKA"
        Me.colART_MARKA.Name = "colART_MARKA"
        Me.colART_MARKA.OptionsColumn.AllowEdit = False
        Me.colART_MARKA.OptionsColumn.AllowFocus = False
        Me.colART_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_RANG
        '
        Me.colART_RANG.FieldName = "ART_RANG"
        Me.colART_RANG.Name = "colART_RANG"
        Me.colART_RANG.OptionsColumn.AllowEdit = False
        Me.colART_RANG.OptionsColumn.AllowFocus = False
        Me.colART_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colART_ZAMJENSKI
        '
        Me.colART_ZAMJENSKI.FieldName = "ART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.Name = "colART_ZAMJENSKI"
        Me.colART_ZAMJENSKI.OptionsColumn.AllowEdit = False
        Me.colART_ZAMJENSKI.OptionsColumn.AllowFocus = False
        Me.colART_ZAMJENSKI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colART_ZAMJENSKI.Visible = True
        Me.colART_ZAMJENSKI.VisibleIndex = 8
        '
        'colART_CARINSKATARIFA
        '
        Me.colART_CARINSKATARIFA.FieldName = "ART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.Name = "colART_CARINSKATARIFA"
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowEdit = False
        Me.colART_CARINSKATARIFA.OptionsColumn.AllowFocus = False
        Me.colART_CARINSKATARIFA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colSKC_ROKDATUM
        '
        Me.colSKC_ROKDATUM.AppearanceHeader.Options.UseTextOptions = True
        Me.colSKC_ROKDATUM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSKC_ROKDATUM.DisplayFormat.FormatString = "d"
        Me.colSKC_ROKDATUM.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSKC_ROKDATUM.FieldName = "SKC_ROKDATUM"
        Me.colSKC_ROKDATUM.Name = "colSKC_ROKDATUM"
        Me.colSKC_ROKDATUM.OptionsColumn.AllowEdit = False
        Me.colSKC_ROKDATUM.OptionsColumn.AllowFocus = False
        '
        'colSKC_VS
        '
        Me.colSKC_VS.FieldName = "SKC_VS"
        Me.colSKC_VS.Name = "colSKC_VS"
        Me.colSKC_VS.OptionsColumn.AllowEdit = False
        Me.colSKC_VS.OptionsColumn.AllowFocus = False
        Me.colSKC_VS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_DATUMPRIJAVE
        '
        Me.colART_DATUMPRIJAVE.AppearanceCell.Options.UseTextOptions = True
        Me.colART_DATUMPRIJAVE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DATUMPRIJAVE.AppearanceHeader.Options.UseTextOptions = True
        Me.colART_DATUMPRIJAVE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colART_DATUMPRIJAVE.DisplayFormat.FormatString = "d"
        Me.colART_DATUMPRIJAVE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colART_DATUMPRIJAVE.FieldName = "ART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.Name = "colART_DATUMPRIJAVE"
        Me.colART_DATUMPRIJAVE.OptionsColumn.AllowEdit = False
        Me.colART_DATUMPRIJAVE.OptionsColumn.AllowFocus = False
        '
        'colSKC_WEB_IDE
        '
        Me.colSKC_WEB_IDE.FieldName = "SKC_WEB_IDE"
        Me.colSKC_WEB_IDE.Name = "colSKC_WEB_IDE"
        Me.colSKC_WEB_IDE.OptionsColumn.AllowEdit = False
        Me.colSKC_WEB_IDE.OptionsColumn.AllowFocus = False
        '
        'GCStavka
        '
        Me.GCStavka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCStavka.Controls.Add(Me.ceDozvoljeniUlazi)
        Me.GCStavka.Controls.Add(Me.deRok)
        Me.GCStavka.Controls.Add(Me.lblRok)
        Me.GCStavka.Controls.Add(Me.lblMinMarza)
        Me.GCStavka.Controls.Add(Me.ceMinMarza)
        Me.GCStavka.Controls.Add(Me.txtRabbit)
        Me.GCStavka.Controls.Add(Me.ceNC)
        Me.GCStavka.Controls.Add(Me.lblUdioZavoda)
        Me.GCStavka.Controls.Add(Me.ceudioZavoda)
        Me.GCStavka.Controls.Add(Me.lblApotekaCijenaBez)
        Me.GCStavka.Controls.Add(Me.ceApotekaCijenaBez)
        Me.GCStavka.Controls.Add(Me.ceHappyHour)
        Me.GCStavka.Controls.Add(Me.ceAktivno)
        Me.GCStavka.Controls.Add(Me.lblOpis)
        Me.GCStavka.Controls.Add(Me.txtOpis)
        Me.GCStavka.Controls.Add(Me.lblAtraktivanDo)
        Me.GCStavka.Controls.Add(Me.deAtraktivanDo)
        Me.GCStavka.Controls.Add(Me.lblAtraktivanOd)
        Me.GCStavka.Controls.Add(Me.deAtraktivanOd)
        Me.GCStavka.Controls.Add(Me.lblMaxKol)
        Me.GCStavka.Controls.Add(Me.ceMaxKol)
        Me.GCStavka.Controls.Add(Me.lblMinKol)
        Me.GCStavka.Controls.Add(Me.ceMinKol)
        Me.GCStavka.Controls.Add(Me.lblCijenaSa)
        Me.GCStavka.Controls.Add(Me.ceCijenaSa)
        Me.GCStavka.Controls.Add(Me.cePorez)
        Me.GCStavka.Controls.Add(Me.cePorezPos)
        Me.GCStavka.Controls.Add(Me.lblPorez)
        Me.GCStavka.Controls.Add(Me.lblCijenaBez)
        Me.GCStavka.Controls.Add(Me.ceCijenaBez)
        Me.GCStavka.Controls.Add(Me.ceMarza)
        Me.GCStavka.Controls.Add(Me.ceMarzaPos)
        Me.GCStavka.Controls.Add(Me.lblMarza)
        Me.GCStavka.Controls.Add(Me.lblIznos)
        Me.GCStavka.Controls.Add(Me.lblPosto)
        Me.GCStavka.Controls.Add(Me.lblNC)
        Me.GCStavka.Location = New System.Drawing.Point(241, 155)
        Me.GCStavka.Name = "GCStavka"
        Me.GCStavka.Size = New System.Drawing.Size(605, 434)
        Me.GCStavka.TabIndex = 16
        Me.GCStavka.Text = "GCStavka"
        Me.GCStavka.Visible = False
        '
        'ceDozvoljeniUlazi
        '
        Me.ceDozvoljeniUlazi.Location = New System.Drawing.Point(289, 304)
        Me.ceDozvoljeniUlazi.Name = "ceDozvoljeniUlazi"
        Me.ceDozvoljeniUlazi.Properties.Caption = "ceDozvoljeniUlazi"
        Me.ceDozvoljeniUlazi.Size = New System.Drawing.Size(195, 20)
        Me.ceDozvoljeniUlazi.TabIndex = 26
        '
        'deRok
        '
        Me.deRok.EditValue = Nothing
        Me.deRok.EnterMoveNextControl = True
        Me.deRok.Location = New System.Drawing.Point(410, 381)
        Me.deRok.Name = "deRok"
        Me.deRok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRok.Properties.Mask.EditMask = ""
        Me.deRok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deRok.Size = New System.Drawing.Size(100, 20)
        Me.deRok.TabIndex = 34
        '
        'lblRok
        '
        Me.lblRok.Location = New System.Drawing.Point(317, 384)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(28, 13)
        Me.lblRok.TabIndex = 33
        Me.lblRok.Text = "lblRok"
        '
        'lblMinMarza
        '
        Me.lblMinMarza.Location = New System.Drawing.Point(5, 384)
        Me.lblMinMarza.Name = "lblMinMarza"
        Me.lblMinMarza.Size = New System.Drawing.Size(55, 13)
        Me.lblMinMarza.TabIndex = 31
        Me.lblMinMarza.Text = "lblMinMarza"
        '
        'ceMinMarza
        '
        Me.ceMinMarza.EnterMoveNextControl = True
        Me.ceMinMarza.Location = New System.Drawing.Point(180, 381)
        Me.ceMinMarza.Name = "ceMinMarza"
        Me.ceMinMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMinMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMinMarza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMinMarza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMinMarza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinMarza.Properties.EditFormat.FormatString = "n2"
        Me.ceMinMarza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinMarza.Properties.Mask.EditMask = "n2"
        Me.ceMinMarza.Properties.Precision = 2
        Me.ceMinMarza.Size = New System.Drawing.Size(100, 20)
        Me.ceMinMarza.TabIndex = 32
        '
        'txtRabbit
        '
        Me.txtRabbit.EditValue = "Ne smije se obrisati"
        Me.txtRabbit.Location = New System.Drawing.Point(299, 44)
        Me.txtRabbit.Name = "txtRabbit"
        Me.txtRabbit.Size = New System.Drawing.Size(129, 20)
        Me.txtRabbit.TabIndex = 2
        '
        'ceNC
        '
        Me.ceNC.EnterMoveNextControl = True
        Me.ceNC.Location = New System.Drawing.Point(180, 44)
        Me.ceNC.Name = "ceNC"
        Me.ceNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.EditFormat.FormatString = "n2"
        Me.ceNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceNC.Properties.Precision = 2
        Me.ceNC.Size = New System.Drawing.Size(100, 20)
        Me.ceNC.TabIndex = 3
        '
        'lblUdioZavoda
        '
        Me.lblUdioZavoda.Location = New System.Drawing.Point(5, 358)
        Me.lblUdioZavoda.Name = "lblUdioZavoda"
        Me.lblUdioZavoda.Size = New System.Drawing.Size(67, 13)
        Me.lblUdioZavoda.TabIndex = 29
        Me.lblUdioZavoda.Text = "lblUdioZavoda"
        '
        'ceudioZavoda
        '
        Me.ceudioZavoda.EnterMoveNextControl = True
        Me.ceudioZavoda.Location = New System.Drawing.Point(180, 355)
        Me.ceudioZavoda.Name = "ceudioZavoda"
        Me.ceudioZavoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceudioZavoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceudioZavoda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceudioZavoda.Properties.DisplayFormat.FormatString = "n2"
        Me.ceudioZavoda.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceudioZavoda.Properties.EditFormat.FormatString = "n2"
        Me.ceudioZavoda.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceudioZavoda.Properties.Mask.EditMask = "n2"
        Me.ceudioZavoda.Properties.Precision = 2
        Me.ceudioZavoda.Size = New System.Drawing.Size(100, 20)
        Me.ceudioZavoda.TabIndex = 30
        '
        'lblApotekaCijenaBez
        '
        Me.lblApotekaCijenaBez.Location = New System.Drawing.Point(5, 332)
        Me.lblApotekaCijenaBez.Name = "lblApotekaCijenaBez"
        Me.lblApotekaCijenaBez.Size = New System.Drawing.Size(97, 13)
        Me.lblApotekaCijenaBez.TabIndex = 27
        Me.lblApotekaCijenaBez.Text = "lblApotekaCijenaBez"
        '
        'ceApotekaCijenaBez
        '
        Me.ceApotekaCijenaBez.EnterMoveNextControl = True
        Me.ceApotekaCijenaBez.Location = New System.Drawing.Point(180, 329)
        Me.ceApotekaCijenaBez.Name = "ceApotekaCijenaBez"
        Me.ceApotekaCijenaBez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceApotekaCijenaBez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceApotekaCijenaBez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceApotekaCijenaBez.Properties.DisplayFormat.FormatString = "n2"
        Me.ceApotekaCijenaBez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceApotekaCijenaBez.Properties.EditFormat.FormatString = "n2"
        Me.ceApotekaCijenaBez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceApotekaCijenaBez.Properties.Mask.EditMask = "n2"
        Me.ceApotekaCijenaBez.Properties.Precision = 2
        Me.ceApotekaCijenaBez.Size = New System.Drawing.Size(100, 20)
        Me.ceApotekaCijenaBez.TabIndex = 28
        '
        'ceHappyHour
        '
        Me.ceHappyHour.Location = New System.Drawing.Point(118, 304)
        Me.ceHappyHour.Name = "ceHappyHour"
        Me.ceHappyHour.Properties.Caption = "ceHappyHour"
        Me.ceHappyHour.Properties.ValueChecked = CType(1, Byte)
        Me.ceHappyHour.Properties.ValueGrayed = CType(2, Byte)
        Me.ceHappyHour.Properties.ValueUnchecked = CType(0, Byte)
        Me.ceHappyHour.Size = New System.Drawing.Size(162, 20)
        Me.ceHappyHour.TabIndex = 25
        '
        'ceAktivno
        '
        Me.ceAktivno.Location = New System.Drawing.Point(6, 304)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(102, 20)
        Me.ceAktivno.TabIndex = 24
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(5, 281)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(31, 13)
        Me.lblOpis.TabIndex = 22
        Me.lblOpis.Text = "lblOpis"
        '
        'txtOpis
        '
        Me.txtOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOpis.EnterMoveNextControl = True
        Me.txtOpis.Location = New System.Drawing.Point(180, 278)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpis.Properties.MaxLength = 50
        Me.txtOpis.Size = New System.Drawing.Size(408, 20)
        Me.txtOpis.TabIndex = 23
        '
        'lblAtraktivanDo
        '
        Me.lblAtraktivanDo.Location = New System.Drawing.Point(5, 255)
        Me.lblAtraktivanDo.Name = "lblAtraktivanDo"
        Me.lblAtraktivanDo.Size = New System.Drawing.Size(73, 13)
        Me.lblAtraktivanDo.TabIndex = 20
        Me.lblAtraktivanDo.Text = "lblAtraktivanDo"
        '
        'deAtraktivanDo
        '
        Me.deAtraktivanDo.EditValue = Nothing
        Me.deAtraktivanDo.EnterMoveNextControl = True
        Me.deAtraktivanDo.Location = New System.Drawing.Point(180, 252)
        Me.deAtraktivanDo.Name = "deAtraktivanDo"
        Me.deAtraktivanDo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deAtraktivanDo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deAtraktivanDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deAtraktivanDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deAtraktivanDo.Properties.Mask.EditMask = ""
        Me.deAtraktivanDo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deAtraktivanDo.Size = New System.Drawing.Size(100, 20)
        Me.deAtraktivanDo.TabIndex = 21
        '
        'lblAtraktivanOd
        '
        Me.lblAtraktivanOd.Location = New System.Drawing.Point(5, 229)
        Me.lblAtraktivanOd.Name = "lblAtraktivanOd"
        Me.lblAtraktivanOd.Size = New System.Drawing.Size(74, 13)
        Me.lblAtraktivanOd.TabIndex = 18
        Me.lblAtraktivanOd.Text = "lblAtraktivanOd"
        '
        'deAtraktivanOd
        '
        Me.deAtraktivanOd.EditValue = Nothing
        Me.deAtraktivanOd.EnterMoveNextControl = True
        Me.deAtraktivanOd.Location = New System.Drawing.Point(180, 226)
        Me.deAtraktivanOd.Name = "deAtraktivanOd"
        Me.deAtraktivanOd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deAtraktivanOd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deAtraktivanOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deAtraktivanOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deAtraktivanOd.Properties.Mask.EditMask = ""
        Me.deAtraktivanOd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deAtraktivanOd.Size = New System.Drawing.Size(100, 20)
        Me.deAtraktivanOd.TabIndex = 19
        '
        'lblMaxKol
        '
        Me.lblMaxKol.Location = New System.Drawing.Point(5, 203)
        Me.lblMaxKol.Name = "lblMaxKol"
        Me.lblMaxKol.Size = New System.Drawing.Size(44, 13)
        Me.lblMaxKol.TabIndex = 16
        Me.lblMaxKol.Text = "lblMaxKol"
        '
        'ceMaxKol
        '
        Me.ceMaxKol.EnterMoveNextControl = True
        Me.ceMaxKol.Location = New System.Drawing.Point(180, 200)
        Me.ceMaxKol.Name = "ceMaxKol"
        Me.ceMaxKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMaxKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMaxKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMaxKol.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMaxKol.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMaxKol.Properties.EditFormat.FormatString = "n2"
        Me.ceMaxKol.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMaxKol.Properties.Mask.EditMask = "n2"
        Me.ceMaxKol.Properties.Precision = 2
        Me.ceMaxKol.Size = New System.Drawing.Size(100, 20)
        Me.ceMaxKol.TabIndex = 17
        '
        'lblMinKol
        '
        Me.lblMinKol.Location = New System.Drawing.Point(5, 177)
        Me.lblMinKol.Name = "lblMinKol"
        Me.lblMinKol.Size = New System.Drawing.Size(40, 13)
        Me.lblMinKol.TabIndex = 14
        Me.lblMinKol.Text = "lblMinKol"
        '
        'ceMinKol
        '
        Me.ceMinKol.EnterMoveNextControl = True
        Me.ceMinKol.Location = New System.Drawing.Point(180, 174)
        Me.ceMinKol.Name = "ceMinKol"
        Me.ceMinKol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMinKol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMinKol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMinKol.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMinKol.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinKol.Properties.EditFormat.FormatString = "n2"
        Me.ceMinKol.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMinKol.Properties.Mask.EditMask = "n2"
        Me.ceMinKol.Properties.Precision = 2
        Me.ceMinKol.Size = New System.Drawing.Size(100, 20)
        Me.ceMinKol.TabIndex = 15
        '
        'lblCijenaSa
        '
        Me.lblCijenaSa.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCijenaSa.Appearance.Options.UseFont = True
        Me.lblCijenaSa.Location = New System.Drawing.Point(5, 151)
        Me.lblCijenaSa.Name = "lblCijenaSa"
        Me.lblCijenaSa.Size = New System.Drawing.Size(62, 13)
        Me.lblCijenaSa.TabIndex = 12
        Me.lblCijenaSa.Text = "lblCijenaSa"
        '
        'ceCijenaSa
        '
        Me.ceCijenaSa.EnterMoveNextControl = True
        Me.ceCijenaSa.Location = New System.Drawing.Point(180, 148)
        Me.ceCijenaSa.Name = "ceCijenaSa"
        Me.ceCijenaSa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ceCijenaSa.Properties.Appearance.Options.UseFont = True
        Me.ceCijenaSa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaSa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaSa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaSa.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaSa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaSa.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaSa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaSa.Properties.Precision = 2
        Me.ceCijenaSa.Size = New System.Drawing.Size(100, 20)
        Me.ceCijenaSa.TabIndex = 13
        '
        'cePorez
        '
        Me.cePorez.Enabled = False
        Me.cePorez.EnterMoveNextControl = True
        Me.cePorez.Location = New System.Drawing.Point(180, 122)
        Me.cePorez.Name = "cePorez"
        Me.cePorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePorez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePorez.Properties.DisplayFormat.FormatString = "n2"
        Me.cePorez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorez.Properties.EditFormat.FormatString = "n2"
        Me.cePorez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorez.Properties.Mask.EditMask = "n2"
        Me.cePorez.Properties.Precision = 2
        Me.cePorez.Size = New System.Drawing.Size(100, 20)
        Me.cePorez.TabIndex = 11
        '
        'cePorezPos
        '
        Me.cePorezPos.Enabled = False
        Me.cePorezPos.EnterMoveNextControl = True
        Me.cePorezPos.Location = New System.Drawing.Point(95, 122)
        Me.cePorezPos.Name = "cePorezPos"
        Me.cePorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePorezPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePorezPos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePorezPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorezPos.Properties.EditFormat.FormatString = "n2"
        Me.cePorezPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePorezPos.Properties.Precision = 2
        Me.cePorezPos.Size = New System.Drawing.Size(79, 20)
        Me.cePorezPos.TabIndex = 10
        '
        'lblPorez
        '
        Me.lblPorez.Location = New System.Drawing.Point(5, 125)
        Me.lblPorez.Name = "lblPorez"
        Me.lblPorez.Size = New System.Drawing.Size(37, 13)
        Me.lblPorez.TabIndex = 9
        Me.lblPorez.Text = "lblPorez"
        '
        'lblCijenaBez
        '
        Me.lblCijenaBez.Location = New System.Drawing.Point(5, 99)
        Me.lblCijenaBez.Name = "lblCijenaBez"
        Me.lblCijenaBez.Size = New System.Drawing.Size(57, 13)
        Me.lblCijenaBez.TabIndex = 7
        Me.lblCijenaBez.Text = "lblCijenaBez"
        '
        'ceCijenaBez
        '
        Me.ceCijenaBez.EnterMoveNextControl = True
        Me.ceCijenaBez.Location = New System.Drawing.Point(180, 96)
        Me.ceCijenaBez.Name = "ceCijenaBez"
        Me.ceCijenaBez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaBez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaBez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaBez.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaBez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaBez.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaBez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaBez.Properties.Precision = 2
        Me.ceCijenaBez.Size = New System.Drawing.Size(100, 20)
        Me.ceCijenaBez.TabIndex = 8
        '
        'ceMarza
        '
        Me.ceMarza.EnterMoveNextControl = True
        Me.ceMarza.Location = New System.Drawing.Point(180, 70)
        Me.ceMarza.Name = "ceMarza"
        Me.ceMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.EditFormat.FormatString = "n2"
        Me.ceMarza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.Precision = 2
        Me.ceMarza.Size = New System.Drawing.Size(100, 20)
        Me.ceMarza.TabIndex = 6
        '
        'ceMarzaPos
        '
        Me.ceMarzaPos.EnterMoveNextControl = True
        Me.ceMarzaPos.Location = New System.Drawing.Point(95, 70)
        Me.ceMarzaPos.Name = "ceMarzaPos"
        Me.ceMarzaPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarzaPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarzaPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarzaPos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPos.Properties.EditFormat.FormatString = "n2"
        Me.ceMarzaPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPos.Properties.Precision = 2
        Me.ceMarzaPos.Size = New System.Drawing.Size(79, 20)
        Me.ceMarzaPos.TabIndex = 5
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(5, 73)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(39, 13)
        Me.lblMarza.TabIndex = 4
        Me.lblMarza.Text = "lblMarza"
        '
        'lblIznos
        '
        Me.lblIznos.Location = New System.Drawing.Point(216, 25)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(36, 13)
        Me.lblIznos.TabIndex = 1
        Me.lblIznos.Text = "lblIznos"
        '
        'lblPosto
        '
        Me.lblPosto.Location = New System.Drawing.Point(134, 25)
        Me.lblPosto.Name = "lblPosto"
        Me.lblPosto.Size = New System.Drawing.Size(11, 13)
        Me.lblPosto.TabIndex = 0
        Me.lblPosto.Text = "%"
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(5, 47)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 2
        Me.lblNC.Text = "lblNC"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Cjenovnik"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "Primjer Soft d.o.o."
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Cjenovnik"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Cjenovnik"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Cjenovnik"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Cjenovnik"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponent1})
        '
        'PrintableComponent1
        '
        Me.PrintableComponent1.Component = Me.GControl
        Me.PrintableComponent1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponent1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponent1.PrintingSystemBase = Me.PrintGControl
        '
        'PanelVrati
        '
        Me.PanelVrati.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelVrati.Controls.Add(Me.GCVrati)
        Me.PanelVrati.Location = New System.Drawing.Point(888, 171)
        Me.PanelVrati.Name = "PanelVrati"
        Me.PanelVrati.Size = New System.Drawing.Size(833, 577)
        Me.PanelVrati.TabIndex = 17
        Me.PanelVrati.Visible = False
        '
        'GCVrati
        '
        Me.GCVrati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCVrati.Location = New System.Drawing.Point(2, 2)
        Me.GCVrati.MainView = Me.GVVrati
        Me.GCVrati.Name = "GCVrati"
        Me.GCVrati.Size = New System.Drawing.Size(829, 573)
        Me.GCVrati.TabIndex = 0
        Me.GCVrati.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVVrati})
        '
        'GVVrati
        '
        Me.GVVrati.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVratiCHK, Me.colVratiART_SIFRA, Me.colVratiART_KATBR, Me.colVratiART_NAZIV})
        Me.GVVrati.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GVVrati.GridControl = Me.GCVrati
        Me.GVVrati.Name = "GVVrati"
        Me.GVVrati.OptionsCustomization.AllowFilter = False
        Me.GVVrati.OptionsCustomization.AllowGroup = False
        Me.GVVrati.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GVVrati.OptionsFilter.AllowFilterEditor = False
        Me.GVVrati.OptionsFilter.AllowMRUFilterList = False
        Me.GVVrati.OptionsNavigation.UseTabKey = False
        Me.GVVrati.OptionsView.ShowAutoFilterRow = True
        Me.GVVrati.OptionsView.ShowGroupPanel = False
        Me.GVVrati.OptionsView.ShowIndicator = False
        '
        'colVratiCHK
        '
        Me.colVratiCHK.Caption = "CHK"
        Me.colVratiCHK.FieldName = "CHK"
        Me.colVratiCHK.Name = "colVratiCHK"
        Me.colVratiCHK.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colVratiCHK.OptionsColumn.AllowSize = False
        Me.colVratiCHK.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colVratiCHK.OptionsColumn.FixedWidth = True
        Me.colVratiCHK.OptionsColumn.ShowCaption = False
        Me.colVratiCHK.OptionsColumn.ShowInCustomizationForm = False
        Me.colVratiCHK.Visible = True
        Me.colVratiCHK.VisibleIndex = 0
        Me.colVratiCHK.Width = 50
        '
        'colVratiART_SIFRA
        '
        Me.colVratiART_SIFRA.Caption = "sifra"
        Me.colVratiART_SIFRA.FieldName = "ART_SIFRA"
        Me.colVratiART_SIFRA.Name = "colVratiART_SIFRA"
        Me.colVratiART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colVratiART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colVratiART_SIFRA.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colVratiART_SIFRA.OptionsColumn.ShowInCustomizationForm = False
        Me.colVratiART_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVratiART_SIFRA.Visible = True
        Me.colVratiART_SIFRA.VisibleIndex = 1
        Me.colVratiART_SIFRA.Width = 207
        '
        'colVratiART_KATBR
        '
        Me.colVratiART_KATBR.Caption = "kataloski"
        Me.colVratiART_KATBR.FieldName = "ART_KATBR"
        Me.colVratiART_KATBR.Name = "colVratiART_KATBR"
        Me.colVratiART_KATBR.OptionsColumn.AllowEdit = False
        Me.colVratiART_KATBR.OptionsColumn.AllowFocus = False
        Me.colVratiART_KATBR.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colVratiART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colVratiART_KATBR.Visible = True
        Me.colVratiART_KATBR.VisibleIndex = 2
        Me.colVratiART_KATBR.Width = 207
        '
        'colVratiART_NAZIV
        '
        Me.colVratiART_NAZIV.Caption = "naziv"
        Me.colVratiART_NAZIV.FieldName = "ART_NAZIV"
        Me.colVratiART_NAZIV.Name = "colVratiART_NAZIV"
        Me.colVratiART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colVratiART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colVratiART_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colVratiART_NAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVratiART_NAZIV.Visible = True
        Me.colVratiART_NAZIV.VisibleIndex = 3
        Me.colVratiART_NAZIV.Width = 208
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.Location = New System.Drawing.Point(852, 365)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(96, 32)
        Me.btnServisi.TabIndex = 5
        Me.btnServisi.Text = "servisi"
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCount.Appearance.Options.UseFont = True
        Me.lblCount.Appearance.Options.UseTextOptions = True
        Me.lblCount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCount.Location = New System.Drawing.Point(852, 127)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(92, 22)
        Me.lblCount.TabIndex = 18
        Me.lblCount.Text = "0"
        '
        'btnNovi
        '
        Me.btnNovi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovi.Location = New System.Drawing.Point(852, 327)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 19
        Me.btnNovi.Text = "novi"
        Me.btnNovi.Visible = False
        '
        'SFD
        '
        Me.SFD.Title = "Vage-Export"
        '
        'lblSifraAkoJeIma
        '
        Me.lblSifraAkoJeIma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSifraAkoJeIma.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSifraAkoJeIma.Appearance.Options.UseForeColor = True
        Me.lblSifraAkoJeIma.Appearance.Options.UseTextOptions = True
        Me.lblSifraAkoJeIma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSifraAkoJeIma.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSifraAkoJeIma.Location = New System.Drawing.Point(852, 158)
        Me.lblSifraAkoJeIma.Name = "lblSifraAkoJeIma"
        Me.lblSifraAkoJeIma.Size = New System.Drawing.Size(96, 144)
        Me.lblSifraAkoJeIma.TabIndex = 20
        Me.lblSifraAkoJeIma.Text = "lblSifraAkoJeIma"
        Me.lblSifraAkoJeIma.Visible = False
        '
        'CjenovnikForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(956, 601)
        Me.Controls.Add(Me.lblSifraAkoJeIma)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.btnServisi)
        Me.Controls.Add(Me.PanelVrati)
        Me.Controls.Add(Me.GCStavka)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.TLV)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnBrisi)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.btnVrati)
        Me.Controls.Add(Me.PictureEdit1)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("CjenovnikForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(920, 633)
        Me.Name = "CjenovnikForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CjenovnikForm"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TLV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCStavka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCStavka.ResumeLayout(False)
        Me.GCStavka.PerformLayout()
        CType(Me.ceDozvoljeniUlazi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMinMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRabbit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceudioZavoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceApotekaCijenaBez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceHappyHour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deAtraktivanDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deAtraktivanDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deAtraktivanOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deAtraktivanOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMaxKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMinKol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaSa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaBez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarzaPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelVrati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVrati.ResumeLayout(False)
        CType(Me.GCVrati, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVVrati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
