Partial Class TouchPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TouchPOSForm))
        Me.pnlOsnovni = New DevExpress.XtraEditors.PanelControl()
        Me.pnlDigitron = New DevExpress.XtraEditors.PanelControl()
        Me.pnlKonobariLogovani = New DevExpress.XtraEditors.PanelControl()
        Me.btnK1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLogOff = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLogon = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlListaZaPrijavu = New DevExpress.XtraEditors.PanelControl()
        Me.XtraScrollZaPnlIsta = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.pnlRad = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPnlRad = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlRad21 = New DevExpress.XtraEditors.PanelControl()
        Me.btnNazadKonobar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdministracija = New DevExpress.XtraEditors.SimpleButton()
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnInstrukcijeChk = New DevExpress.XtraEditors.CheckButton()
        Me.btnStolovi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintFiskalni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnParametri = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNarudzba = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlRad11 = New DevExpress.XtraEditors.PanelControl()
        Me.GCArtikli = New DevExpress.XtraGrid.GridControl()
        Me.ImageNavigator = New DevExpress.Utils.ImageCollection(Me.components)
        Me.CView = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.colART_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPicture = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.colSKC_CIJENASA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colART_INSTRUKCIJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ScrollzaTCGrupe = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.TCGrupe = New DevExpress.XtraTab.XtraTabControl()
        Me.tabPageGrupa1 = New DevExpress.XtraTab.XtraTabPage()
        Me.TCKat = New DevExpress.XtraTab.XtraTabControl()
        Me.tabPageKat1 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlRad12 = New DevExpress.XtraEditors.PanelControl()
        Me.lblTotalRacun = New DevExpress.XtraEditors.LabelControl()
        Me.lblUser = New DevExpress.XtraEditors.LabelControl()
        Me.GCRacun = New DevExpress.XtraGrid.GridControl()
        Me.AdvGrid = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.advRMS_IZLAZ = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advART_NAZIV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_SIFRA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMZ_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_NC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_MARZA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_VPC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_POREZ = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_MPC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_POPUSTPOS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_POPUSTV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_POPUSTOPIS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_POPUSTRACUNICA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_IZLAZNV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_IZLAZMARZAV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_IZLAZVPV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_IZLAZPOREZV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_IZLAZMPV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_TARIFA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_POREZPOS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advART_POS_PLUKASE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advART_JM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_UNESENIBARKOD = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.advRMS_DODATNIOPIS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        CType(Me.pnlOsnovni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOsnovni.SuspendLayout()
        CType(Me.pnlDigitron, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlKonobariLogovani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKonobariLogovani.SuspendLayout()
        CType(Me.pnlListaZaPrijavu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlListaZaPrijavu.SuspendLayout()
        CType(Me.pnlRad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRad.SuspendLayout()
        Me.TableLayoutPnlRad.SuspendLayout()
        CType(Me.pnlRad21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRad21.SuspendLayout()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlRad11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRad11.SuspendLayout()
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScrollzaTCGrupe.SuspendLayout()
        CType(Me.TCGrupe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCGrupe.SuspendLayout()
        CType(Me.TCKat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCKat.SuspendLayout()
        CType(Me.pnlRad12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRad12.SuspendLayout()
        CType(Me.GCRacun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlOsnovni
        '
        Me.pnlOsnovni.Controls.Add(Me.pnlDigitron)
        Me.pnlOsnovni.Controls.Add(Me.pnlKonobariLogovani)
        Me.pnlOsnovni.Controls.Add(Me.btnLogOff)
        Me.pnlOsnovni.Controls.Add(Me.btnLogon)
        Me.pnlOsnovni.Controls.Add(Me.btnIzlaz)
        Me.pnlOsnovni.Controls.Add(Me.pnlListaZaPrijavu)
        Me.pnlOsnovni.Location = New System.Drawing.Point(933, 66)
        Me.pnlOsnovni.Name = "pnlOsnovni"
        Me.pnlOsnovni.Size = New System.Drawing.Size(866, 498)
        Me.pnlOsnovni.TabIndex = 0
        '
        'pnlDigitron
        '
        Me.pnlDigitron.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDigitron.Location = New System.Drawing.Point(312, 316)
        Me.pnlDigitron.Name = "pnlDigitron"
        Me.pnlDigitron.Size = New System.Drawing.Size(218, 157)
        Me.pnlDigitron.TabIndex = 3
        Me.pnlDigitron.Visible = False
        '
        'pnlKonobariLogovani
        '
        Me.pnlKonobariLogovani.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlKonobariLogovani.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlKonobariLogovani.Controls.Add(Me.btnK1)
        Me.pnlKonobariLogovani.Location = New System.Drawing.Point(5, 79)
        Me.pnlKonobariLogovani.Name = "pnlKonobariLogovani"
        Me.pnlKonobariLogovani.Size = New System.Drawing.Size(570, 231)
        Me.pnlKonobariLogovani.TabIndex = 5
        '
        'btnK1
        '
        Me.btnK1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnK1.Appearance.Options.UseFont = True
        Me.btnK1.Location = New System.Drawing.Point(466, 172)
        Me.btnK1.Name = "btnK1"
        Me.btnK1.Size = New System.Drawing.Size(87, 38)
        Me.btnK1.TabIndex = 0
        Me.btnK1.Text = "1"
        Me.btnK1.Visible = False
        '
        'btnLogOff
        '
        Me.btnLogOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLogOff.Image = CType(resources.GetObject("btnLogOff.Image"), System.Drawing.Image)
        Me.btnLogOff.Location = New System.Drawing.Point(717, 3)
        Me.btnLogOff.Name = "btnLogOff"
        Me.btnLogOff.Size = New System.Drawing.Size(70, 70)
        Me.btnLogOff.TabIndex = 2
        Me.btnLogOff.TabStop = False
        '
        'btnLogon
        '
        Me.btnLogon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLogon.Image = CType(resources.GetObject("btnLogon.Image"), System.Drawing.Image)
        Me.btnLogon.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnLogon.Location = New System.Drawing.Point(641, 3)
        Me.btnLogon.Name = "btnLogon"
        Me.btnLogon.Size = New System.Drawing.Size(70, 70)
        Me.btnLogon.TabIndex = 1
        Me.btnLogon.TabStop = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Image = CType(resources.GetObject("btnIzlaz.Image"), System.Drawing.Image)
        Me.btnIzlaz.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnIzlaz.Location = New System.Drawing.Point(793, 3)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(70, 70)
        Me.btnIzlaz.TabIndex = 0
        Me.btnIzlaz.TabStop = False
        '
        'pnlListaZaPrijavu
        '
        Me.pnlListaZaPrijavu.AllowTouchScroll = True
        Me.pnlListaZaPrijavu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlListaZaPrijavu.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlListaZaPrijavu.Controls.Add(Me.XtraScrollZaPnlIsta)
        Me.pnlListaZaPrijavu.FireScrollEventOnMouseWheel = True
        Me.pnlListaZaPrijavu.Location = New System.Drawing.Point(581, 79)
        Me.pnlListaZaPrijavu.Name = "pnlListaZaPrijavu"
        Me.pnlListaZaPrijavu.Size = New System.Drawing.Size(282, 414)
        Me.pnlListaZaPrijavu.TabIndex = 4
        Me.pnlListaZaPrijavu.Visible = False
        '
        'XtraScrollZaPnlIsta
        '
        Me.XtraScrollZaPnlIsta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollZaPnlIsta.Location = New System.Drawing.Point(1, 1)
        Me.XtraScrollZaPnlIsta.Name = "XtraScrollZaPnlIsta"
        Me.XtraScrollZaPnlIsta.Size = New System.Drawing.Size(278, 393)
        Me.XtraScrollZaPnlIsta.TabIndex = 8
        '
        'pnlRad
        '
        Me.pnlRad.Controls.Add(Me.TableLayoutPnlRad)
        Me.pnlRad.Location = New System.Drawing.Point(0, 0)
        Me.pnlRad.Name = "pnlRad"
        Me.pnlRad.Size = New System.Drawing.Size(907, 552)
        Me.pnlRad.TabIndex = 1
        '
        'TableLayoutPnlRad
        '
        Me.TableLayoutPnlRad.ColumnCount = 2
        Me.TableLayoutPnlRad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPnlRad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPnlRad.Controls.Add(Me.pnlRad21, 0, 1)
        Me.TableLayoutPnlRad.Controls.Add(Me.pnlRad11, 0, 0)
        Me.TableLayoutPnlRad.Controls.Add(Me.pnlRad12, 1, 0)
        Me.TableLayoutPnlRad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPnlRad.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPnlRad.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPnlRad.Name = "TableLayoutPnlRad"
        Me.TableLayoutPnlRad.RowCount = 2
        Me.TableLayoutPnlRad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPnlRad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPnlRad.Size = New System.Drawing.Size(903, 548)
        Me.TableLayoutPnlRad.TabIndex = 1
        '
        'pnlRad21
        '
        Me.pnlRad21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TableLayoutPnlRad.SetColumnSpan(Me.pnlRad21, 2)
        Me.pnlRad21.Controls.Add(Me.btnNazadKonobar)
        Me.pnlRad21.Controls.Add(Me.btnAdministracija)
        Me.pnlRad21.Controls.Add(Me.cboOpcije)
        Me.pnlRad21.Controls.Add(Me.btnInstrukcijeChk)
        Me.pnlRad21.Controls.Add(Me.btnStolovi)
        Me.pnlRad21.Controls.Add(Me.btnPrintFiskalni)
        Me.pnlRad21.Controls.Add(Me.btnParametri)
        Me.pnlRad21.Controls.Add(Me.btnNarudzba)
        Me.pnlRad21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRad21.Location = New System.Drawing.Point(1, 491)
        Me.pnlRad21.Margin = New System.Windows.Forms.Padding(1)
        Me.pnlRad21.Name = "pnlRad21"
        Me.pnlRad21.Size = New System.Drawing.Size(901, 56)
        Me.pnlRad21.TabIndex = 0
        '
        'btnNazadKonobar
        '
        Me.btnNazadKonobar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNazadKonobar.Image = CType(resources.GetObject("btnNazadKonobar.Image"), System.Drawing.Image)
        Me.btnNazadKonobar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnNazadKonobar.Location = New System.Drawing.Point(569, 3)
        Me.btnNazadKonobar.LookAndFeel.SkinName = "Darkroom"
        Me.btnNazadKonobar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNazadKonobar.Name = "btnNazadKonobar"
        Me.btnNazadKonobar.Size = New System.Drawing.Size(56, 50)
        Me.btnNazadKonobar.TabIndex = 9
        '
        'btnAdministracija
        '
        Me.btnAdministracija.Image = CType(resources.GetObject("btnAdministracija.Image"), System.Drawing.Image)
        Me.btnAdministracija.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAdministracija.Location = New System.Drawing.Point(35, 3)
        Me.btnAdministracija.LookAndFeel.SkinName = "Darkroom"
        Me.btnAdministracija.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAdministracija.Name = "btnAdministracija"
        Me.btnAdministracija.Size = New System.Drawing.Size(130, 50)
        Me.btnAdministracija.TabIndex = 8
        Me.btnAdministracija.Text = "admini"
        '
        'cboOpcije
        '
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(3, 24)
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
        Me.cboOpcije.TabIndex = 7
        '
        'btnInstrukcijeChk
        '
        Me.btnInstrukcijeChk.Image = CType(resources.GetObject("btnInstrukcijeChk.Image"), System.Drawing.Image)
        Me.btnInstrukcijeChk.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnInstrukcijeChk.Location = New System.Drawing.Point(443, 3)
        Me.btnInstrukcijeChk.LookAndFeel.SkinName = "Darkroom"
        Me.btnInstrukcijeChk.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnInstrukcijeChk.Name = "btnInstrukcijeChk"
        Me.btnInstrukcijeChk.Size = New System.Drawing.Size(130, 50)
        Me.btnInstrukcijeChk.TabIndex = 4
        Me.btnInstrukcijeChk.Text = "InstrukcijE"
        '
        'btnStolovi
        '
        Me.btnStolovi.Image = CType(resources.GetObject("btnStolovi.Image"), System.Drawing.Image)
        Me.btnStolovi.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnStolovi.Location = New System.Drawing.Point(307, 3)
        Me.btnStolovi.LookAndFeel.SkinName = "Darkroom"
        Me.btnStolovi.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnStolovi.Name = "btnStolovi"
        Me.btnStolovi.Size = New System.Drawing.Size(130, 50)
        Me.btnStolovi.TabIndex = 3
        Me.btnStolovi.Text = "stoLovI"
        '
        'btnPrintFiskalni
        '
        Me.btnPrintFiskalni.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintFiskalni.Image = CType(resources.GetObject("btnPrintFiskalni.Image"), System.Drawing.Image)
        Me.btnPrintFiskalni.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnPrintFiskalni.Location = New System.Drawing.Point(768, 3)
        Me.btnPrintFiskalni.LookAndFeel.SkinName = "Darkroom"
        Me.btnPrintFiskalni.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPrintFiskalni.Name = "btnPrintFiskalni"
        Me.btnPrintFiskalni.Size = New System.Drawing.Size(130, 50)
        Me.btnPrintFiskalni.TabIndex = 2
        Me.btnPrintFiskalni.Text = "fiskaLnI"
        '
        'btnParametri
        '
        Me.btnParametri.Image = CType(resources.GetObject("btnParametri.Image"), System.Drawing.Image)
        Me.btnParametri.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnParametri.Location = New System.Drawing.Point(171, 3)
        Me.btnParametri.LookAndFeel.SkinName = "Darkroom"
        Me.btnParametri.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnParametri.Name = "btnParametri"
        Me.btnParametri.Size = New System.Drawing.Size(130, 50)
        Me.btnParametri.TabIndex = 0
        Me.btnParametri.Text = "paraMetrI"
        '
        'btnNarudzba
        '
        Me.btnNarudzba.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNarudzba.Image = CType(resources.GetObject("btnNarudzba.Image"), System.Drawing.Image)
        Me.btnNarudzba.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnNarudzba.Location = New System.Drawing.Point(631, 3)
        Me.btnNarudzba.LookAndFeel.SkinName = "Blueprint"
        Me.btnNarudzba.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNarudzba.Name = "btnNarudzba"
        Me.btnNarudzba.Size = New System.Drawing.Size(130, 50)
        Me.btnNarudzba.TabIndex = 1
        Me.btnNarudzba.Text = "narudzBA"
        '
        'pnlRad11
        '
        Me.pnlRad11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRad11.Controls.Add(Me.GCArtikli)
        Me.pnlRad11.Controls.Add(Me.ScrollzaTCGrupe)
        Me.pnlRad11.Controls.Add(Me.TCKat)
        Me.pnlRad11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRad11.Location = New System.Drawing.Point(1, 1)
        Me.pnlRad11.Margin = New System.Windows.Forms.Padding(1)
        Me.pnlRad11.Name = "pnlRad11"
        Me.pnlRad11.Size = New System.Drawing.Size(701, 488)
        Me.pnlRad11.TabIndex = 1
        '
        'GCArtikli
        '
        Me.GCArtikli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCArtikli.EmbeddedNavigator.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GCArtikli.EmbeddedNavigator.Appearance.Options.UseFont = True
        Me.GCArtikli.EmbeddedNavigator.Appearance.Options.UseImage = True
        Me.GCArtikli.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.ImageList = Me.ImageNavigator
        Me.GCArtikli.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.NextPage.ImageIndex = 1
        Me.GCArtikli.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GCArtikli.EmbeddedNavigator.Buttons.PrevPage.ImageIndex = 0
        Me.GCArtikli.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GCArtikli.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GCArtikli.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.GCArtikli.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.GCArtikli.Location = New System.Drawing.Point(151, 38)
        Me.GCArtikli.LookAndFeel.SkinName = "Darkroom"
        Me.GCArtikli.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GCArtikli.MainView = Me.CView
        Me.GCArtikli.Name = "GCArtikli"
        Me.GCArtikli.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPicture})
        Me.GCArtikli.Size = New System.Drawing.Size(550, 450)
        Me.GCArtikli.TabIndex = 2
        Me.GCArtikli.UseEmbeddedNavigator = True
        Me.GCArtikli.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CView})
        '
        'ImageNavigator
        '
        Me.ImageNavigator.ImageStream = CType(resources.GetObject("ImageNavigator.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageNavigator.InsertGalleryImage("backward_32x32.png", "images/navigation/backward_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/backward_32x32.png"), 0)
        Me.ImageNavigator.Images.SetKeyName(0, "backward_32x32.png")
        Me.ImageNavigator.InsertGalleryImage("forward_32x32.png", "images/navigation/forward_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/forward_32x32.png"), 1)
        Me.ImageNavigator.Images.SetKeyName(1, "forward_32x32.png")
        '
        'CView
        '
        Me.CView.ActiveFilterEnabled = False
        Me.CView.CardInterval = 4
        Me.CView.CardWidth = 165
        Me.CView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colART_SIFRA, Me.colART_NAZIV, Me.colImage, Me.colSKC_CIJENASA, Me.colART_INSTRUKCIJE})
        Me.CView.FocusedCardTopFieldIndex = 0
        Me.CView.GridControl = Me.GCArtikli
        Me.CView.Name = "CView"
        Me.CView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.CView.OptionsBehavior.Editable = False
        Me.CView.OptionsBehavior.FieldAutoHeight = True
        Me.CView.OptionsView.ShowCardCaption = False
        Me.CView.OptionsView.ShowCardExpandButton = False
        Me.CView.OptionsView.ShowEmptyFields = False
        Me.CView.OptionsView.ShowFieldCaptions = False
        Me.CView.OptionsView.ShowFieldHints = False
        Me.CView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.CView.OptionsView.ShowHorzScrollBar = False
        Me.CView.OptionsView.ShowQuickCustomizeButton = False
        Me.CView.PaintStyleName = "Skin"
        '
        'colART_SIFRA
        '
        Me.colART_SIFRA.FieldName = "ART_SIFRA"
        Me.colART_SIFRA.Name = "colART_SIFRA"
        Me.colART_SIFRA.OptionsColumn.AllowEdit = False
        Me.colART_SIFRA.OptionsColumn.AllowFocus = False
        Me.colART_SIFRA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_NAZIV
        '
        Me.colART_NAZIV.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.colART_NAZIV.AppearanceCell.Options.UseFont = True
        Me.colART_NAZIV.FieldName = "ART_NAZIV"
        Me.colART_NAZIV.Name = "colART_NAZIV"
        Me.colART_NAZIV.OptionsColumn.AllowEdit = False
        Me.colART_NAZIV.OptionsColumn.AllowFocus = False
        Me.colART_NAZIV.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_NAZIV.OptionsColumn.AllowIncrementalSearch = False
        Me.colART_NAZIV.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_NAZIV.OptionsColumn.AllowMove = False
        Me.colART_NAZIV.OptionsColumn.AllowShowHide = False
        Me.colART_NAZIV.OptionsColumn.AllowSize = False
        Me.colART_NAZIV.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_NAZIV.OptionsColumn.ShowCaption = False
        Me.colART_NAZIV.OptionsColumn.ShowInCustomizationForm = False
        Me.colART_NAZIV.OptionsColumn.TabStop = False
        Me.colART_NAZIV.OptionsFilter.AllowAutoFilter = False
        Me.colART_NAZIV.OptionsFilter.AllowFilter = False
        Me.colART_NAZIV.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.colART_NAZIV.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_NAZIV.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.colART_NAZIV.Visible = True
        Me.colART_NAZIV.VisibleIndex = 1
        '
        'colImage
        '
        Me.colImage.ColumnEdit = Me.RepositoryItemPicture
        Me.colImage.FieldName = "Image"
        Me.colImage.MinWidth = 44
        Me.colImage.Name = "colImage"
        Me.colImage.OptionsColumn.AllowEdit = False
        Me.colImage.OptionsColumn.AllowFocus = False
        Me.colImage.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colImage.OptionsColumn.AllowIncrementalSearch = False
        Me.colImage.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colImage.OptionsColumn.AllowMove = False
        Me.colImage.OptionsColumn.AllowShowHide = False
        Me.colImage.OptionsColumn.AllowSize = False
        Me.colImage.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colImage.OptionsColumn.FixedWidth = True
        Me.colImage.OptionsColumn.ShowCaption = False
        Me.colImage.OptionsColumn.ShowInCustomizationForm = False
        Me.colImage.OptionsColumn.TabStop = False
        Me.colImage.OptionsFilter.AllowAutoFilter = False
        Me.colImage.OptionsFilter.AllowFilter = False
        Me.colImage.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
        Me.colImage.Visible = True
        Me.colImage.VisibleIndex = 0
        '
        'RepositoryItemPicture
        '
        Me.RepositoryItemPicture.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemPicture.Name = "RepositoryItemPicture"
        Me.RepositoryItemPicture.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'colSKC_CIJENASA
        '
        Me.colSKC_CIJENASA.FieldName = "SKC_CIJENASA"
        Me.colSKC_CIJENASA.Name = "colSKC_CIJENASA"
        Me.colSKC_CIJENASA.OptionsColumn.AllowEdit = False
        Me.colSKC_CIJENASA.OptionsColumn.AllowFocus = False
        Me.colSKC_CIJENASA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colART_INSTRUKCIJE
        '
        Me.colART_INSTRUKCIJE.FieldName = "ART_INSTRUKCIJE"
        Me.colART_INSTRUKCIJE.Name = "colART_INSTRUKCIJE"
        Me.colART_INSTRUKCIJE.OptionsColumn.AllowEdit = False
        Me.colART_INSTRUKCIJE.OptionsColumn.AllowFocus = False
        Me.colART_INSTRUKCIJE.OptionsColumn.ShowInCustomizationForm = False
        '
        'ScrollzaTCGrupe
        '
        Me.ScrollzaTCGrupe.AllowTouchScroll = True
        Me.ScrollzaTCGrupe.Controls.Add(Me.TCGrupe)
        Me.ScrollzaTCGrupe.Dock = System.Windows.Forms.DockStyle.Left
        Me.ScrollzaTCGrupe.FireScrollEventOnMouseWheel = True
        Me.ScrollzaTCGrupe.Location = New System.Drawing.Point(0, 38)
        Me.ScrollzaTCGrupe.Name = "ScrollzaTCGrupe"
        Me.ScrollzaTCGrupe.Size = New System.Drawing.Size(151, 450)
        Me.ScrollzaTCGrupe.TabIndex = 1
        '
        'TCGrupe
        '
        Me.TCGrupe.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TCGrupe.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TCGrupe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCGrupe.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.TCGrupe.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Always
        Me.TCGrupe.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.TCGrupe.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.TCGrupe.Location = New System.Drawing.Point(0, 0)
        Me.TCGrupe.LookAndFeel.SkinName = "Darkroom"
        Me.TCGrupe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TCGrupe.Name = "TCGrupe"
        Me.TCGrupe.SelectedTabPage = Me.tabPageGrupa1
        Me.TCGrupe.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[False]
        Me.TCGrupe.Size = New System.Drawing.Size(151, 450)
        Me.TCGrupe.TabIndex = 0
        Me.TCGrupe.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPageGrupa1})
        Me.TCGrupe.TabPageWidth = 137
        '
        'tabPageGrupa1
        '
        Me.tabPageGrupa1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPageGrupa1.Appearance.Header.Options.UseFont = True
        Me.tabPageGrupa1.Name = "tabPageGrupa1"
        Me.tabPageGrupa1.Size = New System.Drawing.Size(0, 448)
        Me.tabPageGrupa1.Text = "XtraTabPage3"
        '
        'TCKat
        '
        Me.TCKat.Dock = System.Windows.Forms.DockStyle.Top
        Me.TCKat.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.TCKat.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Always
        Me.TCKat.Location = New System.Drawing.Point(0, 0)
        Me.TCKat.LookAndFeel.SkinName = "Darkroom"
        Me.TCKat.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TCKat.Name = "TCKat"
        Me.TCKat.SelectedTabPage = Me.tabPageKat1
        Me.TCKat.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[False]
        Me.TCKat.Size = New System.Drawing.Size(701, 38)
        Me.TCKat.TabIndex = 0
        Me.TCKat.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPageKat1})
        '
        'tabPageKat1
        '
        Me.tabPageKat1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPageKat1.Appearance.Header.Options.UseFont = True
        Me.tabPageKat1.Name = "tabPageKat1"
        Me.tabPageKat1.Size = New System.Drawing.Size(699, 1)
        Me.tabPageKat1.Text = "XtraTabPage2"
        '
        'pnlRad12
        '
        Me.pnlRad12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRad12.Controls.Add(Me.lblTotalRacun)
        Me.pnlRad12.Controls.Add(Me.lblUser)
        Me.pnlRad12.Controls.Add(Me.GCRacun)
        Me.pnlRad12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRad12.Location = New System.Drawing.Point(704, 1)
        Me.pnlRad12.Margin = New System.Windows.Forms.Padding(1)
        Me.pnlRad12.Name = "pnlRad12"
        Me.pnlRad12.Size = New System.Drawing.Size(198, 488)
        Me.pnlRad12.TabIndex = 2
        '
        'lblTotalRacun
        '
        Me.lblTotalRacun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalRacun.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTotalRacun.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalRacun.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTotalRacun.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotalRacun.Location = New System.Drawing.Point(82, 461)
        Me.lblTotalRacun.Name = "lblTotalRacun"
        Me.lblTotalRacun.Size = New System.Drawing.Size(113, 23)
        Me.lblTotalRacun.TabIndex = 2
        Me.lblTotalRacun.Text = "0"
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(4, 3)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(32, 13)
        Me.lblUser.TabIndex = 1
        Me.lblUser.Text = "lblUser"
        '
        'GCRacun
        '
        Me.GCRacun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCRacun.Location = New System.Drawing.Point(0, 38)
        Me.GCRacun.LookAndFeel.SkinName = "Darkroom"
        Me.GCRacun.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GCRacun.MainView = Me.AdvGrid
        Me.GCRacun.Name = "GCRacun"
        Me.GCRacun.Size = New System.Drawing.Size(198, 417)
        Me.GCRacun.TabIndex = 0
        Me.GCRacun.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvGrid})
        '
        'AdvGrid
        '
        Me.AdvGrid.ActiveFilterEnabled = False
        Me.AdvGrid.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
        Me.AdvGrid.ColumnPanelRowHeight = 0
        Me.AdvGrid.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.advRMS_ID, Me.advRMS_SIFRA, Me.advRMZ_ID, Me.advART_NAZIV, Me.advRMS_IZLAZ, Me.advRMS_NC, Me.advRMS_MARZA, Me.advRMS_VPC, Me.advRMS_POREZ, Me.advRMS_MPC, Me.advRMS_POPUSTPOS, Me.advRMS_POPUSTV, Me.advRMS_POPUSTOPIS, Me.advRMS_POPUSTRACUNICA, Me.advRMS_IZLAZNV, Me.advRMS_IZLAZMARZAV, Me.advRMS_IZLAZVPV, Me.advRMS_IZLAZPOREZV, Me.advRMS_IZLAZMPV, Me.advRMS_TARIFA, Me.advRMS_POREZPOS, Me.advART_POS_PLUKASE, Me.advART_JM, Me.advRMS_UNESENIBARKOD, Me.advRMS_DODATNIOPIS})
        Me.AdvGrid.FixedLineWidth = 1
        Me.AdvGrid.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.AdvGrid.GridControl = Me.GCRacun
        Me.AdvGrid.GroupRowHeight = 0
        Me.AdvGrid.Name = "AdvGrid"
        Me.AdvGrid.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvGrid.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvGrid.OptionsBehavior.Editable = False
        Me.AdvGrid.OptionsCustomization.AllowBandMoving = False
        Me.AdvGrid.OptionsCustomization.AllowColumnMoving = False
        Me.AdvGrid.OptionsCustomization.AllowColumnResizing = False
        Me.AdvGrid.OptionsCustomization.AllowFilter = False
        Me.AdvGrid.OptionsCustomization.AllowGroup = False
        Me.AdvGrid.OptionsCustomization.AllowQuickHideColumns = False
        Me.AdvGrid.OptionsCustomization.AllowSort = False
        Me.AdvGrid.OptionsCustomization.ShowBandsInCustomizationForm = False
        Me.AdvGrid.OptionsHint.ShowBandHeaderHints = False
        Me.AdvGrid.OptionsHint.ShowCellHints = False
        Me.AdvGrid.OptionsHint.ShowColumnHeaderHints = False
        Me.AdvGrid.OptionsHint.ShowFooterHints = False
        Me.AdvGrid.OptionsMenu.EnableColumnMenu = False
        Me.AdvGrid.OptionsMenu.EnableGroupPanelMenu = False
        Me.AdvGrid.OptionsView.ColumnAutoWidth = True
        Me.AdvGrid.OptionsView.ShowBands = False
        Me.AdvGrid.OptionsView.ShowColumnHeaders = False
        Me.AdvGrid.OptionsView.ShowDetailButtons = False
        Me.AdvGrid.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.AdvGrid.OptionsView.ShowGroupPanel = False
        Me.AdvGrid.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvGrid.OptionsView.ShowIndicator = False
        Me.AdvGrid.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvGrid.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.AdvGrid.ViewCaptionHeight = 0
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "GridBand1"
        Me.GridBand1.Columns.Add(Me.advRMS_IZLAZ)
        Me.GridBand1.Columns.Add(Me.advART_NAZIV)
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.AllowHotTrack = False
        Me.GridBand1.OptionsBand.AllowMove = False
        Me.GridBand1.OptionsBand.AllowPress = False
        Me.GridBand1.OptionsBand.ShowInCustomizationForm = False
        Me.GridBand1.VisibleIndex = 0
        Me.GridBand1.Width = 194
        '
        'advRMS_IZLAZ
        '
        Me.advRMS_IZLAZ.AppearanceCell.Options.UseTextOptions = True
        Me.advRMS_IZLAZ.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.advRMS_IZLAZ.DisplayFormat.FormatString = "n2"
        Me.advRMS_IZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.advRMS_IZLAZ.FieldName = "RMS_IZLAZ"
        Me.advRMS_IZLAZ.Name = "advRMS_IZLAZ"
        Me.advRMS_IZLAZ.OptionsColumn.AllowEdit = False
        Me.advRMS_IZLAZ.OptionsColumn.AllowFocus = False
        Me.advRMS_IZLAZ.Visible = True
        Me.advRMS_IZLAZ.Width = 194
        '
        'advART_NAZIV
        '
        Me.advART_NAZIV.AppearanceCell.Options.UseTextOptions = True
        Me.advART_NAZIV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.advART_NAZIV.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.advART_NAZIV.FieldName = "ART_NAZIV"
        Me.advART_NAZIV.Name = "advART_NAZIV"
        Me.advART_NAZIV.OptionsColumn.AllowEdit = False
        Me.advART_NAZIV.OptionsColumn.AllowFocus = False
        Me.advART_NAZIV.RowIndex = 1
        Me.advART_NAZIV.Visible = True
        Me.advART_NAZIV.Width = 194
        '
        'advRMS_ID
        '
        Me.advRMS_ID.FieldName = "RMS_ID"
        Me.advRMS_ID.Name = "advRMS_ID"
        Me.advRMS_ID.OptionsColumn.AllowEdit = False
        Me.advRMS_ID.OptionsColumn.AllowFocus = False
        Me.advRMS_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_SIFRA
        '
        Me.advRMS_SIFRA.FieldName = "RMS_SIFRA"
        Me.advRMS_SIFRA.Name = "advRMS_SIFRA"
        Me.advRMS_SIFRA.OptionsColumn.AllowEdit = False
        Me.advRMS_SIFRA.OptionsColumn.AllowFocus = False
        '
        'advRMZ_ID
        '
        Me.advRMZ_ID.FieldName = "RMZ_ID"
        Me.advRMZ_ID.Name = "advRMZ_ID"
        Me.advRMZ_ID.OptionsColumn.AllowEdit = False
        Me.advRMZ_ID.OptionsColumn.AllowFocus = False
        Me.advRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_NC
        '
        Me.advRMS_NC.FieldName = "RMS_NC"
        Me.advRMS_NC.Name = "advRMS_NC"
        Me.advRMS_NC.OptionsColumn.AllowEdit = False
        Me.advRMS_NC.OptionsColumn.AllowFocus = False
        Me.advRMS_NC.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_MARZA
        '
        Me.advRMS_MARZA.FieldName = "RMS_MARZA"
        Me.advRMS_MARZA.Name = "advRMS_MARZA"
        Me.advRMS_MARZA.OptionsColumn.AllowEdit = False
        Me.advRMS_MARZA.OptionsColumn.AllowFocus = False
        Me.advRMS_MARZA.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_VPC
        '
        Me.advRMS_VPC.FieldName = "RMS_VPC"
        Me.advRMS_VPC.Name = "advRMS_VPC"
        Me.advRMS_VPC.OptionsColumn.AllowEdit = False
        Me.advRMS_VPC.OptionsColumn.AllowFocus = False
        Me.advRMS_VPC.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_POREZ
        '
        Me.advRMS_POREZ.FieldName = "RMS_POREZ"
        Me.advRMS_POREZ.Name = "advRMS_POREZ"
        Me.advRMS_POREZ.OptionsColumn.AllowEdit = False
        Me.advRMS_POREZ.OptionsColumn.AllowFocus = False
        Me.advRMS_POREZ.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_MPC
        '
        Me.advRMS_MPC.DisplayFormat.FormatString = "n2"
        Me.advRMS_MPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.advRMS_MPC.FieldName = "RMS_MPC"
        Me.advRMS_MPC.Name = "advRMS_MPC"
        Me.advRMS_MPC.OptionsColumn.AllowEdit = False
        Me.advRMS_MPC.OptionsColumn.AllowFocus = False
        Me.advRMS_MPC.Visible = True
        '
        'advRMS_POPUSTPOS
        '
        Me.advRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
        Me.advRMS_POPUSTPOS.Name = "advRMS_POPUSTPOS"
        Me.advRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
        Me.advRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
        Me.advRMS_POPUSTPOS.OptionsColumn.ShowInCustomizationForm = False
        Me.advRMS_POPUSTPOS.Visible = True
        Me.advRMS_POPUSTPOS.Width = 20
        '
        'advRMS_POPUSTV
        '
        Me.advRMS_POPUSTV.FieldName = "RMS_POPUSTV"
        Me.advRMS_POPUSTV.Name = "advRMS_POPUSTV"
        Me.advRMS_POPUSTV.OptionsColumn.AllowEdit = False
        Me.advRMS_POPUSTV.OptionsColumn.AllowFocus = False
        Me.advRMS_POPUSTV.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_POPUSTOPIS
        '
        Me.advRMS_POPUSTOPIS.FieldName = "RMS_POPUSTOPIS"
        Me.advRMS_POPUSTOPIS.Name = "advRMS_POPUSTOPIS"
        Me.advRMS_POPUSTOPIS.OptionsColumn.AllowEdit = False
        Me.advRMS_POPUSTOPIS.OptionsColumn.AllowFocus = False
        Me.advRMS_POPUSTOPIS.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_POPUSTRACUNICA
        '
        Me.advRMS_POPUSTRACUNICA.FieldName = "RMS_POPUSTRACUNICA"
        Me.advRMS_POPUSTRACUNICA.Name = "advRMS_POPUSTRACUNICA"
        Me.advRMS_POPUSTRACUNICA.OptionsColumn.AllowEdit = False
        Me.advRMS_POPUSTRACUNICA.OptionsColumn.AllowFocus = False
        Me.advRMS_POPUSTRACUNICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_IZLAZNV
        '
        Me.advRMS_IZLAZNV.FieldName = "RMS_IZLAZNV"
        Me.advRMS_IZLAZNV.Name = "advRMS_IZLAZNV"
        Me.advRMS_IZLAZNV.OptionsColumn.AllowEdit = False
        Me.advRMS_IZLAZNV.OptionsColumn.AllowFocus = False
        Me.advRMS_IZLAZNV.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_IZLAZMARZAV
        '
        Me.advRMS_IZLAZMARZAV.FieldName = "RMS_IZLAZMARZAV"
        Me.advRMS_IZLAZMARZAV.Name = "advRMS_IZLAZMARZAV"
        Me.advRMS_IZLAZMARZAV.OptionsColumn.AllowEdit = False
        Me.advRMS_IZLAZMARZAV.OptionsColumn.AllowFocus = False
        Me.advRMS_IZLAZMARZAV.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_IZLAZVPV
        '
        Me.advRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.advRMS_IZLAZVPV.Name = "advRMS_IZLAZVPV"
        Me.advRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.advRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.advRMS_IZLAZVPV.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_IZLAZPOREZV
        '
        Me.advRMS_IZLAZPOREZV.FieldName = "RMS_IZLAZPOREZV"
        Me.advRMS_IZLAZPOREZV.Name = "advRMS_IZLAZPOREZV"
        Me.advRMS_IZLAZPOREZV.OptionsColumn.AllowEdit = False
        Me.advRMS_IZLAZPOREZV.OptionsColumn.AllowFocus = False
        Me.advRMS_IZLAZPOREZV.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_IZLAZMPV
        '
        Me.advRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.advRMS_IZLAZMPV.Name = "advRMS_IZLAZMPV"
        Me.advRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.advRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.advRMS_IZLAZMPV.OptionsColumn.ShowInCustomizationForm = False
        Me.advRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}", 0D)})
        Me.advRMS_IZLAZMPV.Tag = 0D
        '
        'advRMS_TARIFA
        '
        Me.advRMS_TARIFA.FieldName = "RMS_TARIFA"
        Me.advRMS_TARIFA.Name = "advRMS_TARIFA"
        Me.advRMS_TARIFA.OptionsColumn.AllowEdit = False
        Me.advRMS_TARIFA.OptionsColumn.AllowFocus = False
        Me.advRMS_TARIFA.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_POREZPOS
        '
        Me.advRMS_POREZPOS.FieldName = "RMS_POREZPOS"
        Me.advRMS_POREZPOS.Name = "advRMS_POREZPOS"
        Me.advRMS_POREZPOS.OptionsColumn.AllowEdit = False
        Me.advRMS_POREZPOS.OptionsColumn.AllowFocus = False
        Me.advRMS_POREZPOS.OptionsColumn.ShowInCustomizationForm = False
        '
        'advART_POS_PLUKASE
        '
        Me.advART_POS_PLUKASE.FieldName = "ART_POS_PLUKASE"
        Me.advART_POS_PLUKASE.Name = "advART_POS_PLUKASE"
        Me.advART_POS_PLUKASE.OptionsColumn.AllowEdit = False
        Me.advART_POS_PLUKASE.OptionsColumn.AllowFocus = False
        Me.advART_POS_PLUKASE.OptionsColumn.ShowInCustomizationForm = False
        '
        'advART_JM
        '
        Me.advART_JM.FieldName = "ART_JM"
        Me.advART_JM.Name = "advART_JM"
        Me.advART_JM.OptionsColumn.AllowEdit = False
        Me.advART_JM.OptionsColumn.AllowFocus = False
        Me.advART_JM.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_UNESENIBARKOD
        '
        Me.advRMS_UNESENIBARKOD.FieldName = "RMS_UNESENIBARKOD"
        Me.advRMS_UNESENIBARKOD.Name = "advRMS_UNESENIBARKOD"
        Me.advRMS_UNESENIBARKOD.OptionsColumn.AllowEdit = False
        Me.advRMS_UNESENIBARKOD.OptionsColumn.AllowFocus = False
        Me.advRMS_UNESENIBARKOD.OptionsColumn.ShowInCustomizationForm = False
        '
        'advRMS_DODATNIOPIS
        '
        Me.advRMS_DODATNIOPIS.FieldName = "RMS_DODATNIOPIS"
        Me.advRMS_DODATNIOPIS.Name = "advRMS_DODATNIOPIS"
        Me.advRMS_DODATNIOPIS.OptionsColumn.AllowEdit = False
        Me.advRMS_DODATNIOPIS.OptionsColumn.AllowFocus = False
        Me.advRMS_DODATNIOPIS.OptionsColumn.ShowInCustomizationForm = False
        '
        'TouchPOSForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1013, 576)
        Me.Controls.Add(Me.pnlOsnovni)
        Me.Controls.Add(Me.pnlRad)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Darkroom"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TouchPOSForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TouchPOSForm"
        CType(Me.pnlOsnovni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOsnovni.ResumeLayout(False)
        CType(Me.pnlDigitron, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlKonobariLogovani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKonobariLogovani.ResumeLayout(False)
        CType(Me.pnlListaZaPrijavu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlListaZaPrijavu.ResumeLayout(False)
        CType(Me.pnlRad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRad.ResumeLayout(False)
        Me.TableLayoutPnlRad.ResumeLayout(False)
        CType(Me.pnlRad21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRad21.ResumeLayout(False)
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlRad11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRad11.ResumeLayout(False)
        CType(Me.GCArtikli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScrollzaTCGrupe.ResumeLayout(False)
        CType(Me.TCGrupe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCGrupe.ResumeLayout(False)
        CType(Me.TCKat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCKat.ResumeLayout(False)
        CType(Me.pnlRad12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRad12.ResumeLayout(False)
        Me.pnlRad12.PerformLayout()
        CType(Me.GCRacun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
