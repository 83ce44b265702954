Partial Class ValtatraObracunForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ValtatraObracunForm))
        Me.btnPreuzmiRadnike = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrenesiRadnike = New DevExpress.XtraEditors.SimpleButton
        Me.btnKreirajObracun = New DevExpress.XtraEditors.SimpleButton
        Me.btnSemaKontiranja = New DevExpress.XtraEditors.SimpleButton
        Me.btnPripremaZaNavision = New DevExpress.XtraEditors.SimpleButton
        Me.btnExportUExcel = New DevExpress.XtraEditors.SimpleButton
        Me.btnPregledNaloga = New DevExpress.XtraEditors.SimpleButton
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton
        Me.tekst = New DevExpress.XtraEditors.MemoEdit
        Me.btnNotepad = New DevExpress.XtraEditors.SimpleButton
        Me.GCSchemaKnjizenja = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.btnSnimiSchema = New DevExpress.XtraEditors.SimpleButton
        Me.btnOtkaziSchema = New DevExpress.XtraEditors.SimpleButton
        Me.cbRegresO = New DevExpress.XtraEditors.CheckEdit
        Me.regresO = New DevExpress.XtraEditors.TextEdit
        Me.cbRegresT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.regresT = New DevExpress.XtraEditors.TextEdit
        Me.cbPrevozO = New DevExpress.XtraEditors.CheckEdit
        Me.prevozO = New DevExpress.XtraEditors.TextEdit
        Me.cbPrevozT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.prevozT = New DevExpress.XtraEditors.TextEdit
        Me.cbTopliO = New DevExpress.XtraEditors.CheckEdit
        Me.topliO = New DevExpress.XtraEditors.TextEdit
        Me.cbTopliT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.topliT = New DevExpress.XtraEditors.TextEdit
        Me.cbNepogodeO = New DevExpress.XtraEditors.CheckEdit
        Me.nepogodeO = New DevExpress.XtraEditors.TextEdit
        Me.cbNepogodeT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.NepogodeT = New DevExpress.XtraEditors.TextEdit
        Me.cbVodaO = New DevExpress.XtraEditors.CheckEdit
        Me.vodaO = New DevExpress.XtraEditors.TextEdit
        Me.cbVodaT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.vodaT = New DevExpress.XtraEditors.TextEdit
        Me.cbNEZ = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.NEZ = New DevExpress.XtraEditors.TextEdit
        Me.cbZDR = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.ZDR = New DevExpress.XtraEditors.TextEdit
        Me.cbPIO = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.PIO = New DevExpress.XtraEditors.TextEdit
        Me.cbDopIzPlata = New DevExpress.XtraEditors.CheckEdit
        Me.izPlaca = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.cbDopNaPlate = New DevExpress.XtraEditors.CheckEdit
        Me.naPlace = New DevExpress.XtraEditors.TextEdit
        Me.cbObustaveO = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.obustaveO = New DevExpress.XtraEditors.TextEdit
        Me.cbPorezO = New DevExpress.XtraEditors.CheckEdit
        Me.porezO = New DevExpress.XtraEditors.TextEdit
        Me.cbPorezT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.porezT = New DevExpress.XtraEditors.TextEdit
        Me.cbCommisionT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.commisionT = New DevExpress.XtraEditors.TextEdit
        Me.cbOtiOvtiT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.otiOvtiT = New DevExpress.XtraEditors.TextEdit
        Me.cbBonusT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.bonusT = New DevExpress.XtraEditors.TextEdit
        Me.cbNetoO = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.netoO = New DevExpress.XtraEditors.TextEdit
        Me.cbNetoT = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.netoT = New DevExpress.XtraEditors.TextEdit
        Me.btnPayRollTablica = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.ceKurs = New DevExpress.XtraEditors.CalcEdit
        Me.btnValtatraMjesecniIzvjestaj = New DevExpress.XtraEditors.SimpleButton
        Me.cePrevoz = New DevExpress.XtraEditors.CalcEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.ceDnevniTO = New DevExpress.XtraEditors.CalcEdit
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.btnExcelProvjeraNAV = New DevExpress.XtraEditors.SimpleButton
        Me.btnExcelProvjeraNAVpri = New DevExpress.XtraEditors.SimpleButton
        Me.btnRaiffeisen = New DevExpress.XtraEditors.SimpleButton
        Me.btnIntesa = New DevExpress.XtraEditors.SimpleButton
        Me.btnTablicaKljucevi = New DevExpress.XtraEditors.SimpleButton
        Me.btnTest = New DevExpress.XtraEditors.SimpleButton
        Me.btnUnicredit = New DevExpress.XtraEditors.SimpleButton
        Me.btnKreirajEvidenciju = New DevExpress.XtraEditors.SimpleButton
        DirectCast(Me.tekst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.GCSchemaKnjizenja, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCSchemaKnjizenja.SuspendLayout()
        DirectCast(Me.cbRegresO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.regresO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbRegresT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.regresT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbPrevozO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.prevozO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbPrevozT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.prevozT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbTopliO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.topliO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbTopliT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.topliT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbNepogodeO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.nepogodeO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbNepogodeT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NepogodeT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbVodaO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.vodaO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbVodaT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.vodaT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbNEZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NEZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbZDR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ZDR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbPIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.PIO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbDopIzPlata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.izPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbDopNaPlate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.naPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbObustaveO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.obustaveO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbPorezO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.porezO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbPorezT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.porezT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbCommisionT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.commisionT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbOtiOvtiT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.otiOvtiT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbBonusT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.bonusT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbNetoO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.netoO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cbNetoT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.netoT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ceKurs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.cePrevoz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.ceDnevniTO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPreuzmiRadnike
        '
        Me.btnPreuzmiRadnike.Location = New System.Drawing.Point(39, 27)
        Me.btnPreuzmiRadnike.Name = "btnPreuzmiRadnike"
        Me.btnPreuzmiRadnike.Size = New System.Drawing.Size(269, 41)
        Me.btnPreuzmiRadnike.TabIndex = 0
        Me.btnPreuzmiRadnike.Text = "1 - Preuzmi Radnike"
        '
        'btnPrenesiRadnike
        '
        Me.btnPrenesiRadnike.Location = New System.Drawing.Point(39, 74)
        Me.btnPrenesiRadnike.Name = "btnPrenesiRadnike"
        Me.btnPrenesiRadnike.Size = New System.Drawing.Size(269, 41)
        Me.btnPrenesiRadnike.TabIndex = 1
        Me.btnPrenesiRadnike.Text = "2 - Prenesi Radnike i Obračunske jedinice"
        '
        'btnKreirajObracun
        '
        Me.btnKreirajObracun.Location = New System.Drawing.Point(39, 121)
        Me.btnKreirajObracun.Name = "btnKreirajObracun"
        Me.btnKreirajObracun.Size = New System.Drawing.Size(269, 41)
        Me.btnKreirajObracun.TabIndex = 2
        Me.btnKreirajObracun.Text = "3 - Kreiraj Obračun"
        '
        'btnSemaKontiranja
        '
        Me.btnSemaKontiranja.Location = New System.Drawing.Point(314, 215)
        Me.btnSemaKontiranja.Name = "btnSemaKontiranja"
        Me.btnSemaKontiranja.Size = New System.Drawing.Size(262, 41)
        Me.btnSemaKontiranja.TabIndex = 13
        Me.btnSemaKontiranja.Text = "Šema Kontiranja"
        '
        'btnPripremaZaNavision
        '
        Me.btnPripremaZaNavision.Location = New System.Drawing.Point(39, 215)
        Me.btnPripremaZaNavision.Name = "btnPripremaZaNavision"
        Me.btnPripremaZaNavision.Size = New System.Drawing.Size(269, 41)
        Me.btnPripremaZaNavision.TabIndex = 7
        Me.btnPripremaZaNavision.Text = "4 - Priprema za Navision"
        '
        'btnExportUExcel
        '
        Me.btnExportUExcel.Location = New System.Drawing.Point(314, 74)
        Me.btnExportUExcel.Name = "btnExportUExcel"
        Me.btnExportUExcel.Size = New System.Drawing.Size(262, 41)
        Me.btnExportUExcel.TabIndex = 9
        Me.btnExportUExcel.Text = "6 - Export u Excel"
        '
        'btnPregledNaloga
        '
        Me.btnPregledNaloga.Location = New System.Drawing.Point(130, 493)
        Me.btnPregledNaloga.Name = "btnPregledNaloga"
        Me.btnPregledNaloga.Size = New System.Drawing.Size(150, 41)
        Me.btnPregledNaloga.TabIndex = 22
        Me.btnPregledNaloga.Text = "Pregled Naloga - ne vidi se"
        Me.btnPregledNaloga.Visible = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 498)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 20
        Me.btnIzlaz.Text = "I&zlaz"
        '
        'tekst
        '
        Me.tekst.Location = New System.Drawing.Point(39, 284)
        Me.tekst.Name = "tekst"
        Me.tekst.Properties.LinesCount = 200
        Me.tekst.Size = New System.Drawing.Size(829, 208)
        Me.tekst.TabIndex = 18
        Me.tekst.TabStop = False
        '
        'btnNotepad
        '
        Me.btnNotepad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNotepad.Location = New System.Drawing.Point(783, 498)
        Me.btnNotepad.Name = "btnNotepad"
        Me.btnNotepad.Size = New System.Drawing.Size(95, 32)
        Me.btnNotepad.TabIndex = 19
        Me.btnNotepad.Text = "&Notepad"
        '
        'GCSchemaKnjizenja
        '
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl19)
        Me.GCSchemaKnjizenja.Controls.Add(Me.btnSnimiSchema)
        Me.GCSchemaKnjizenja.Controls.Add(Me.btnOtkaziSchema)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbRegresO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.regresO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbRegresT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl18)
        Me.GCSchemaKnjizenja.Controls.Add(Me.regresT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbPrevozO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.prevozO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbPrevozT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl17)
        Me.GCSchemaKnjizenja.Controls.Add(Me.prevozT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbTopliO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.topliO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbTopliT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl16)
        Me.GCSchemaKnjizenja.Controls.Add(Me.topliT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbNepogodeO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.nepogodeO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbNepogodeT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl15)
        Me.GCSchemaKnjizenja.Controls.Add(Me.NepogodeT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbVodaO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.vodaO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbVodaT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl14)
        Me.GCSchemaKnjizenja.Controls.Add(Me.vodaT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbNEZ)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl13)
        Me.GCSchemaKnjizenja.Controls.Add(Me.NEZ)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbZDR)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl12)
        Me.GCSchemaKnjizenja.Controls.Add(Me.ZDR)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbPIO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl11)
        Me.GCSchemaKnjizenja.Controls.Add(Me.PIO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbDopIzPlata)
        Me.GCSchemaKnjizenja.Controls.Add(Me.izPlaca)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl10)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbDopNaPlate)
        Me.GCSchemaKnjizenja.Controls.Add(Me.naPlace)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbObustaveO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl9)
        Me.GCSchemaKnjizenja.Controls.Add(Me.obustaveO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbPorezO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.porezO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbPorezT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl8)
        Me.GCSchemaKnjizenja.Controls.Add(Me.porezT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbCommisionT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl7)
        Me.GCSchemaKnjizenja.Controls.Add(Me.commisionT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbOtiOvtiT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl6)
        Me.GCSchemaKnjizenja.Controls.Add(Me.otiOvtiT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbBonusT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl5)
        Me.GCSchemaKnjizenja.Controls.Add(Me.bonusT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbNetoO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl4)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl3)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl2)
        Me.GCSchemaKnjizenja.Controls.Add(Me.netoO)
        Me.GCSchemaKnjizenja.Controls.Add(Me.cbNetoT)
        Me.GCSchemaKnjizenja.Controls.Add(Me.LabelControl1)
        Me.GCSchemaKnjizenja.Controls.Add(Me.netoT)
        Me.GCSchemaKnjizenja.Location = New System.Drawing.Point(825, 27)
        Me.GCSchemaKnjizenja.Name = "GCSchemaKnjizenja"
        Me.GCSchemaKnjizenja.Size = New System.Drawing.Size(399, 518)
        Me.GCSchemaKnjizenja.TabIndex = 21
        Me.GCSchemaKnjizenja.Text = "Šema kontiranja"
        Me.GCSchemaKnjizenja.Visible = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelControl19.Location = New System.Drawing.Point(5, 462)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(377, 13)
        Me.LabelControl19.TabIndex = 67
        Me.LabelControl19.Text = "Pored konta koja je potrebno knjižiti po projektima i SDU-ovima upalite kvakicu."
        '
        'btnSnimiSchema
        '
        Me.btnSnimiSchema.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSchema.Location = New System.Drawing.Point(296, 481)
        Me.btnSnimiSchema.Name = "btnSnimiSchema"
        Me.btnSnimiSchema.Size = New System.Drawing.Size(95, 32)
        Me.btnSnimiSchema.TabIndex = 65
        Me.btnSnimiSchema.Text = "&Snimi"
        '
        'btnOtkaziSchema
        '
        Me.btnOtkaziSchema.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSchema.Location = New System.Drawing.Point(5, 481)
        Me.btnOtkaziSchema.Name = "btnOtkaziSchema"
        Me.btnOtkaziSchema.Size = New System.Drawing.Size(95, 32)
        Me.btnOtkaziSchema.TabIndex = 66
        Me.btnOtkaziSchema.Text = "&Otkaži"
        '
        'cbRegresO
        '
        Me.cbRegresO.Location = New System.Drawing.Point(358, 433)
        Me.cbRegresO.Name = "cbRegresO"
        Me.cbRegresO.Properties.Caption = ""
        Me.cbRegresO.Size = New System.Drawing.Size(20, 19)
        Me.cbRegresO.TabIndex = 63
        '
        'regresO
        '
        Me.regresO.Location = New System.Drawing.Point(269, 433)
        Me.regresO.Name = "regresO"
        Me.regresO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.regresO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.regresO.Size = New System.Drawing.Size(83, 20)
        Me.regresO.TabIndex = 62
        '
        'cbRegresT
        '
        Me.cbRegresT.Location = New System.Drawing.Point(234, 434)
        Me.cbRegresT.Name = "cbRegresT"
        Me.cbRegresT.Properties.Caption = ""
        Me.cbRegresT.Size = New System.Drawing.Size(20, 19)
        Me.cbRegresT.TabIndex = 61
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(25, 437)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl18.TabIndex = 60
        Me.LabelControl18.Text = "Regres"
        '
        'regresT
        '
        Me.regresT.Location = New System.Drawing.Point(145, 434)
        Me.regresT.Name = "regresT"
        Me.regresT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.regresT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.regresT.Size = New System.Drawing.Size(83, 20)
        Me.regresT.TabIndex = 59
        '
        'cbPrevozO
        '
        Me.cbPrevozO.Location = New System.Drawing.Point(358, 407)
        Me.cbPrevozO.Name = "cbPrevozO"
        Me.cbPrevozO.Properties.Caption = ""
        Me.cbPrevozO.Size = New System.Drawing.Size(20, 19)
        Me.cbPrevozO.TabIndex = 58
        '
        'prevozO
        '
        Me.prevozO.Location = New System.Drawing.Point(269, 407)
        Me.prevozO.Name = "prevozO"
        Me.prevozO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.prevozO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.prevozO.Size = New System.Drawing.Size(83, 20)
        Me.prevozO.TabIndex = 57
        '
        'cbPrevozT
        '
        Me.cbPrevozT.Location = New System.Drawing.Point(234, 408)
        Me.cbPrevozT.Name = "cbPrevozT"
        Me.cbPrevozT.Properties.Caption = ""
        Me.cbPrevozT.Size = New System.Drawing.Size(20, 19)
        Me.cbPrevozT.TabIndex = 56
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(25, 411)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl17.TabIndex = 55
        Me.LabelControl17.Text = "Prevoz"
        '
        'prevozT
        '
        Me.prevozT.Location = New System.Drawing.Point(145, 408)
        Me.prevozT.Name = "prevozT"
        Me.prevozT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.prevozT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.prevozT.Size = New System.Drawing.Size(83, 20)
        Me.prevozT.TabIndex = 54
        '
        'cbTopliO
        '
        Me.cbTopliO.Location = New System.Drawing.Point(358, 381)
        Me.cbTopliO.Name = "cbTopliO"
        Me.cbTopliO.Properties.Caption = ""
        Me.cbTopliO.Size = New System.Drawing.Size(20, 19)
        Me.cbTopliO.TabIndex = 53
        '
        'topliO
        '
        Me.topliO.Location = New System.Drawing.Point(269, 381)
        Me.topliO.Name = "topliO"
        Me.topliO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.topliO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.topliO.Size = New System.Drawing.Size(83, 20)
        Me.topliO.TabIndex = 52
        '
        'cbTopliT
        '
        Me.cbTopliT.Location = New System.Drawing.Point(234, 382)
        Me.cbTopliT.Name = "cbTopliT"
        Me.cbTopliT.Properties.Caption = ""
        Me.cbTopliT.Size = New System.Drawing.Size(20, 19)
        Me.cbTopliT.TabIndex = 51
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(25, 385)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl16.TabIndex = 50
        Me.LabelControl16.Text = "Topli obrok"
        '
        'topliT
        '
        Me.topliT.Location = New System.Drawing.Point(145, 382)
        Me.topliT.Name = "topliT"
        Me.topliT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.topliT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.topliT.Size = New System.Drawing.Size(83, 20)
        Me.topliT.TabIndex = 49
        '
        'cbNepogodeO
        '
        Me.cbNepogodeO.Location = New System.Drawing.Point(358, 355)
        Me.cbNepogodeO.Name = "cbNepogodeO"
        Me.cbNepogodeO.Properties.Caption = ""
        Me.cbNepogodeO.Size = New System.Drawing.Size(20, 19)
        Me.cbNepogodeO.TabIndex = 48
        '
        'nepogodeO
        '
        Me.nepogodeO.Location = New System.Drawing.Point(269, 355)
        Me.nepogodeO.Name = "nepogodeO"
        Me.nepogodeO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.nepogodeO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.nepogodeO.Size = New System.Drawing.Size(83, 20)
        Me.nepogodeO.TabIndex = 47
        '
        'cbNepogodeT
        '
        Me.cbNepogodeT.Location = New System.Drawing.Point(234, 356)
        Me.cbNepogodeT.Name = "cbNepogodeT"
        Me.cbNepogodeT.Properties.Caption = ""
        Me.cbNepogodeT.Size = New System.Drawing.Size(20, 19)
        Me.cbNepogodeT.TabIndex = 46
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(25, 359)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl15.TabIndex = 45
        Me.LabelControl15.Text = "Dopr. Nepogode"
        '
        'NepogodeT
        '
        Me.NepogodeT.Location = New System.Drawing.Point(145, 356)
        Me.NepogodeT.Name = "NepogodeT"
        Me.NepogodeT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.NepogodeT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NepogodeT.Size = New System.Drawing.Size(83, 20)
        Me.NepogodeT.TabIndex = 44
        '
        'cbVodaO
        '
        Me.cbVodaO.Location = New System.Drawing.Point(358, 329)
        Me.cbVodaO.Name = "cbVodaO"
        Me.cbVodaO.Properties.Caption = ""
        Me.cbVodaO.Size = New System.Drawing.Size(20, 19)
        Me.cbVodaO.TabIndex = 43
        '
        'vodaO
        '
        Me.vodaO.Location = New System.Drawing.Point(269, 329)
        Me.vodaO.Name = "vodaO"
        Me.vodaO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.vodaO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.vodaO.Size = New System.Drawing.Size(83, 20)
        Me.vodaO.TabIndex = 42
        '
        'cbVodaT
        '
        Me.cbVodaT.Location = New System.Drawing.Point(234, 330)
        Me.cbVodaT.Name = "cbVodaT"
        Me.cbVodaT.Properties.Caption = ""
        Me.cbVodaT.Size = New System.Drawing.Size(20, 19)
        Me.cbVodaT.TabIndex = 41
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(25, 333)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl14.TabIndex = 40
        Me.LabelControl14.Text = "Dopr. Voda"
        '
        'vodaT
        '
        Me.vodaT.Location = New System.Drawing.Point(145, 330)
        Me.vodaT.Name = "vodaT"
        Me.vodaT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.vodaT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.vodaT.Size = New System.Drawing.Size(83, 20)
        Me.vodaT.TabIndex = 39
        '
        'cbNEZ
        '
        Me.cbNEZ.Location = New System.Drawing.Point(358, 303)
        Me.cbNEZ.Name = "cbNEZ"
        Me.cbNEZ.Properties.Caption = ""
        Me.cbNEZ.Size = New System.Drawing.Size(20, 19)
        Me.cbNEZ.TabIndex = 38
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(25, 307)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl13.TabIndex = 37
        Me.LabelControl13.Text = "Nezaposlenost"
        '
        'NEZ
        '
        Me.NEZ.Location = New System.Drawing.Point(269, 303)
        Me.NEZ.Name = "NEZ"
        Me.NEZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.NEZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.NEZ.Size = New System.Drawing.Size(83, 20)
        Me.NEZ.TabIndex = 36
        '
        'cbZDR
        '
        Me.cbZDR.Location = New System.Drawing.Point(358, 277)
        Me.cbZDR.Name = "cbZDR"
        Me.cbZDR.Properties.Caption = ""
        Me.cbZDR.Size = New System.Drawing.Size(20, 19)
        Me.cbZDR.TabIndex = 35
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(25, 281)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl12.TabIndex = 34
        Me.LabelControl12.Text = "Zdravstvo"
        '
        'ZDR
        '
        Me.ZDR.Location = New System.Drawing.Point(269, 277)
        Me.ZDR.Name = "ZDR"
        Me.ZDR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ZDR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ZDR.Size = New System.Drawing.Size(83, 20)
        Me.ZDR.TabIndex = 33
        '
        'cbPIO
        '
        Me.cbPIO.Location = New System.Drawing.Point(358, 251)
        Me.cbPIO.Name = "cbPIO"
        Me.cbPIO.Properties.Caption = ""
        Me.cbPIO.Size = New System.Drawing.Size(20, 19)
        Me.cbPIO.TabIndex = 32
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(25, 255)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl11.TabIndex = 31
        Me.LabelControl11.Text = "PIO"
        '
        'PIO
        '
        Me.PIO.Location = New System.Drawing.Point(269, 251)
        Me.PIO.Name = "PIO"
        Me.PIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.PIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.PIO.Size = New System.Drawing.Size(83, 20)
        Me.PIO.TabIndex = 30
        '
        'cbDopIzPlata
        '
        Me.cbDopIzPlata.Location = New System.Drawing.Point(234, 225)
        Me.cbDopIzPlata.Name = "cbDopIzPlata"
        Me.cbDopIzPlata.Properties.Caption = ""
        Me.cbDopIzPlata.Size = New System.Drawing.Size(20, 19)
        Me.cbDopIzPlata.TabIndex = 29
        '
        'izPlaca
        '
        Me.izPlaca.Location = New System.Drawing.Point(145, 225)
        Me.izPlaca.Name = "izPlaca"
        Me.izPlaca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.izPlaca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.izPlaca.Size = New System.Drawing.Size(83, 20)
        Me.izPlaca.TabIndex = 28
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(25, 228)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl10.TabIndex = 27
        Me.LabelControl10.Text = "Doprinosi iz plaća"
        '
        'cbDopNaPlate
        '
        Me.cbDopNaPlate.Location = New System.Drawing.Point(234, 199)
        Me.cbDopNaPlate.Name = "cbDopNaPlate"
        Me.cbDopNaPlate.Properties.Caption = ""
        Me.cbDopNaPlate.Size = New System.Drawing.Size(20, 19)
        Me.cbDopNaPlate.TabIndex = 26
        '
        'naPlace
        '
        Me.naPlace.Location = New System.Drawing.Point(145, 199)
        Me.naPlace.Name = "naPlace"
        Me.naPlace.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.naPlace.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.naPlace.Size = New System.Drawing.Size(83, 20)
        Me.naPlace.TabIndex = 25
        '
        'cbObustaveO
        '
        Me.cbObustaveO.Location = New System.Drawing.Point(358, 176)
        Me.cbObustaveO.Name = "cbObustaveO"
        Me.cbObustaveO.Properties.Caption = ""
        Me.cbObustaveO.Size = New System.Drawing.Size(20, 19)
        Me.cbObustaveO.TabIndex = 24
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(25, 180)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(125, 13)
        Me.LabelControl9.TabIndex = 23
        Me.LabelControl9.Text = "Obustave iz plaća (krediti)"
        '
        'obustaveO
        '
        Me.obustaveO.Location = New System.Drawing.Point(269, 176)
        Me.obustaveO.Name = "obustaveO"
        Me.obustaveO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.obustaveO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.obustaveO.Size = New System.Drawing.Size(83, 20)
        Me.obustaveO.TabIndex = 22
        '
        'cbPorezO
        '
        Me.cbPorezO.Location = New System.Drawing.Point(358, 150)
        Me.cbPorezO.Name = "cbPorezO"
        Me.cbPorezO.Properties.Caption = ""
        Me.cbPorezO.Size = New System.Drawing.Size(20, 19)
        Me.cbPorezO.TabIndex = 21
        '
        'porezO
        '
        Me.porezO.Location = New System.Drawing.Point(269, 150)
        Me.porezO.Name = "porezO"
        Me.porezO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.porezO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.porezO.Size = New System.Drawing.Size(83, 20)
        Me.porezO.TabIndex = 20
        '
        'cbPorezT
        '
        Me.cbPorezT.Location = New System.Drawing.Point(234, 151)
        Me.cbPorezT.Name = "cbPorezT"
        Me.cbPorezT.Properties.Caption = ""
        Me.cbPorezT.Size = New System.Drawing.Size(20, 19)
        Me.cbPorezT.TabIndex = 19
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(25, 154)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl8.TabIndex = 18
        Me.LabelControl8.Text = "Porez"
        '
        'porezT
        '
        Me.porezT.Location = New System.Drawing.Point(145, 151)
        Me.porezT.Name = "porezT"
        Me.porezT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.porezT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.porezT.Size = New System.Drawing.Size(83, 20)
        Me.porezT.TabIndex = 17
        '
        'cbCommisionT
        '
        Me.cbCommisionT.Location = New System.Drawing.Point(234, 125)
        Me.cbCommisionT.Name = "cbCommisionT"
        Me.cbCommisionT.Properties.Caption = ""
        Me.cbCommisionT.Size = New System.Drawing.Size(20, 19)
        Me.cbCommisionT.TabIndex = 16
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(25, 128)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl7.TabIndex = 15
        Me.LabelControl7.Text = "Commision"
        '
        'commisionT
        '
        Me.commisionT.Location = New System.Drawing.Point(145, 125)
        Me.commisionT.Name = "commisionT"
        Me.commisionT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.commisionT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.commisionT.Size = New System.Drawing.Size(83, 20)
        Me.commisionT.TabIndex = 14
        '
        'cbOtiOvtiT
        '
        Me.cbOtiOvtiT.Location = New System.Drawing.Point(234, 99)
        Me.cbOtiOvtiT.Name = "cbOtiOvtiT"
        Me.cbOtiOvtiT.Properties.Caption = ""
        Me.cbOtiOvtiT.Size = New System.Drawing.Size(20, 19)
        Me.cbOtiOvtiT.TabIndex = 13
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(25, 102)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "OTI, OVTI"
        '
        'otiOvtiT
        '
        Me.otiOvtiT.Location = New System.Drawing.Point(145, 99)
        Me.otiOvtiT.Name = "otiOvtiT"
        Me.otiOvtiT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.otiOvtiT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.otiOvtiT.Size = New System.Drawing.Size(83, 20)
        Me.otiOvtiT.TabIndex = 11
        '
        'cbBonusT
        '
        Me.cbBonusT.Location = New System.Drawing.Point(234, 73)
        Me.cbBonusT.Name = "cbBonusT"
        Me.cbBonusT.Properties.Caption = ""
        Me.cbBonusT.Size = New System.Drawing.Size(20, 19)
        Me.cbBonusT.TabIndex = 10
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(25, 76)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "Bonus"
        '
        'bonusT
        '
        Me.bonusT.Location = New System.Drawing.Point(145, 73)
        Me.bonusT.Name = "bonusT"
        Me.bonusT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.bonusT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.bonusT.Size = New System.Drawing.Size(83, 20)
        Me.bonusT.TabIndex = 8
        '
        'cbNetoO
        '
        Me.cbNetoO.Location = New System.Drawing.Point(358, 46)
        Me.cbNetoO.Name = "cbNetoO"
        Me.cbNetoO.Properties.Caption = ""
        Me.cbNetoO.Size = New System.Drawing.Size(20, 19)
        Me.cbNetoO.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(280, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Obaveze"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(158, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Troškovi"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(25, 202)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Doprinosi na plaće"
        '
        'netoO
        '
        Me.netoO.Location = New System.Drawing.Point(269, 46)
        Me.netoO.Name = "netoO"
        Me.netoO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.netoO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.netoO.Size = New System.Drawing.Size(83, 20)
        Me.netoO.TabIndex = 3
        '
        'cbNetoT
        '
        Me.cbNetoT.Location = New System.Drawing.Point(234, 47)
        Me.cbNetoT.Name = "cbNetoT"
        Me.cbNetoT.Properties.Caption = ""
        Me.cbNetoT.Size = New System.Drawing.Size(20, 19)
        Me.cbNetoT.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(25, 50)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Neto plaće"
        '
        'netoT
        '
        Me.netoT.Location = New System.Drawing.Point(145, 47)
        Me.netoT.Name = "netoT"
        Me.netoT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.netoT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.netoT.Size = New System.Drawing.Size(83, 20)
        Me.netoT.TabIndex = 0
        '
        'btnPayRollTablica
        '
        Me.btnPayRollTablica.Location = New System.Drawing.Point(314, 27)
        Me.btnPayRollTablica.Name = "btnPayRollTablica"
        Me.btnPayRollTablica.Size = New System.Drawing.Size(262, 41)
        Me.btnPayRollTablica.TabIndex = 8
        Me.btnPayRollTablica.Text = "5 - Priprema PayRoll tablice po kursu"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(351, 177)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl20.TabIndex = 11
        Me.LabelControl20.Text = "Kurs"
        '
        'ceKurs
        '
        Me.ceKurs.EditValue = New Decimal(New Integer() {195583, 0, 0, 327680})
        Me.ceKurs.Location = New System.Drawing.Point(391, 174)
        Me.ceKurs.Name = "ceKurs"
        Me.ceKurs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKurs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKurs.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKurs.Properties.DisplayFormat.FormatString = "n5"
        Me.ceKurs.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKurs.Properties.EditFormat.FormatString = "n5"
        Me.ceKurs.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKurs.Size = New System.Drawing.Size(100, 20)
        Me.ceKurs.TabIndex = 12
        '
        'btnValtatraMjesecniIzvjestaj
        '
        Me.btnValtatraMjesecniIzvjestaj.Location = New System.Drawing.Point(314, 121)
        Me.btnValtatraMjesecniIzvjestaj.Name = "btnValtatraMjesecniIzvjestaj"
        Me.btnValtatraMjesecniIzvjestaj.Size = New System.Drawing.Size(262, 41)
        Me.btnValtatraMjesecniIzvjestaj.TabIndex = 10
        Me.btnValtatraMjesecniIzvjestaj.Text = "7 - Valtatra mjesečni izvještaj po kursu"
        '
        'cePrevoz
        '
        Me.cePrevoz.EditValue = New Decimal(New Integer() {53, 0, 0, 0})
        Me.cePrevoz.Location = New System.Drawing.Point(80, 174)
        Me.cePrevoz.Name = "cePrevoz"
        Me.cePrevoz.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePrevoz.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePrevoz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePrevoz.Properties.DisplayFormat.FormatString = "n2"
        Me.cePrevoz.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePrevoz.Properties.EditFormat.FormatString = "n2"
        Me.cePrevoz.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePrevoz.Size = New System.Drawing.Size(78, 20)
        Me.cePrevoz.TabIndex = 4
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(40, 177)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl21.TabIndex = 3
        Me.LabelControl21.Text = "Prevoz"
        '
        'ceDnevniTO
        '
        Me.ceDnevniTO.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.ceDnevniTO.Location = New System.Drawing.Point(220, 174)
        Me.ceDnevniTO.Name = "ceDnevniTO"
        Me.ceDnevniTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceDnevniTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceDnevniTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceDnevniTO.Properties.DisplayFormat.FormatString = "n2"
        Me.ceDnevniTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDnevniTO.Properties.EditFormat.FormatString = "n2"
        Me.ceDnevniTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceDnevniTO.Size = New System.Drawing.Size(84, 20)
        Me.ceDnevniTO.TabIndex = 6
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(164, 177)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl22.TabIndex = 5
        Me.LabelControl22.Text = "Dnevni TO"
        '
        'btnExcelProvjeraNAV
        '
        Me.btnExcelProvjeraNAV.Location = New System.Drawing.Point(626, 493)
        Me.btnExcelProvjeraNAV.Name = "btnExcelProvjeraNAV"
        Me.btnExcelProvjeraNAV.Size = New System.Drawing.Size(151, 41)
        Me.btnExcelProvjeraNAV.TabIndex = 17
        Me.btnExcelProvjeraNAV.Text = "10a - Excel provjera NAV"
        Me.btnExcelProvjeraNAV.Visible = False
        '
        'btnExcelProvjeraNAVpri
        '
        Me.btnExcelProvjeraNAVpri.Location = New System.Drawing.Point(471, 493)
        Me.btnExcelProvjeraNAVpri.Name = "btnExcelProvjeraNAVpri"
        Me.btnExcelProvjeraNAVpri.Size = New System.Drawing.Size(190, 41)
        Me.btnExcelProvjeraNAVpri.TabIndex = 16
        Me.btnExcelProvjeraNAVpri.Text = "10 - Excel  provjera NAV_priprema"
        Me.btnExcelProvjeraNAVpri.Visible = False
        '
        'btnRaiffeisen
        '
        Me.btnRaiffeisen.Location = New System.Drawing.Point(582, 27)
        Me.btnRaiffeisen.Name = "btnRaiffeisen"
        Me.btnRaiffeisen.Size = New System.Drawing.Size(249, 41)
        Me.btnRaiffeisen.TabIndex = 14
        Me.btnRaiffeisen.Text = "8 - Excel za Raiffeisen"
        '
        'btnIntesa
        '
        Me.btnIntesa.Location = New System.Drawing.Point(582, 75)
        Me.btnIntesa.Name = "btnIntesa"
        Me.btnIntesa.Size = New System.Drawing.Size(249, 41)
        Me.btnIntesa.TabIndex = 15
        Me.btnIntesa.Text = "9 - Excel za Intesa"
        '
        'btnTablicaKljucevi
        '
        Me.btnTablicaKljucevi.Location = New System.Drawing.Point(582, 215)
        Me.btnTablicaKljucevi.Name = "btnTablicaKljucevi"
        Me.btnTablicaKljucevi.Size = New System.Drawing.Size(249, 41)
        Me.btnTablicaKljucevi.TabIndex = 23
        Me.btnTablicaKljucevi.Text = "12 - Provjera tablice Kljucevi"
        '
        'btnTest
        '
        Me.btnTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest.Location = New System.Drawing.Point(286, 493)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(179, 41)
        Me.btnTest.TabIndex = 24
        Me.btnTest.Text = "X - Priprema Navision Test"
        '
        'btnUnicredit
        '
        Me.btnUnicredit.Location = New System.Drawing.Point(582, 121)
        Me.btnUnicredit.Name = "btnUnicredit"
        Me.btnUnicredit.Size = New System.Drawing.Size(249, 41)
        Me.btnUnicredit.TabIndex = 16
        Me.btnUnicredit.Text = "10 - Excel za Unicredit"
        '
        'btnKreirajEvidenciju
        '
        Me.btnKreirajEvidenciju.Location = New System.Drawing.Point(582, 166)
        Me.btnKreirajEvidenciju.Name = "btnKreirajEvidenciju"
        Me.btnKreirajEvidenciju.Size = New System.Drawing.Size(249, 41)
        Me.btnKreirajEvidenciju.TabIndex = 17
        Me.btnKreirajEvidenciju.Text = "11 - Kreiraj Evidenciju rada"
        '
        'ValtatraObracunForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(890, 542)
        Me.Controls.Add(Me.GCSchemaKnjizenja)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.cePrevoz)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.btnNotepad)
        Me.Controls.Add(Me.tekst)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPripremaZaNavision)
        Me.Controls.Add(Me.btnSemaKontiranja)
        Me.Controls.Add(Me.btnKreirajObracun)
        Me.Controls.Add(Me.btnPrenesiRadnike)
        Me.Controls.Add(Me.btnPreuzmiRadnike)
        Me.Controls.Add(Me.btnPayRollTablica)
        Me.Controls.Add(Me.btnValtatraMjesecniIzvjestaj)
        Me.Controls.Add(Me.btnPregledNaloga)
        Me.Controls.Add(Me.btnExcelProvjeraNAV)
        Me.Controls.Add(Me.btnExcelProvjeraNAVpri)
        Me.Controls.Add(Me.ceDnevniTO)
        Me.Controls.Add(Me.ceKurs)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.btnExportUExcel)
        Me.Controls.Add(Me.btnRaiffeisen)
        Me.Controls.Add(Me.btnIntesa)
        Me.Controls.Add(Me.btnTablicaKljucevi)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnUnicredit)
        Me.Controls.Add(Me.btnKreirajEvidenciju)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ValtatraObracunForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ValtatraObracunForm"
        DirectCast(Me.tekst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.GCSchemaKnjizenja, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCSchemaKnjizenja.ResumeLayout(False)
        Me.GCSchemaKnjizenja.PerformLayout()
        DirectCast(Me.cbRegresO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.regresO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbRegresT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.regresT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbPrevozO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.prevozO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbPrevozT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.prevozT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbTopliO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.topliO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbTopliT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.topliT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbNepogodeO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.nepogodeO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbNepogodeT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NepogodeT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbVodaO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.vodaO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbVodaT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.vodaT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbNEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NEZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbZDR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.ZDR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbPIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.PIO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbDopIzPlata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.izPlaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbDopNaPlate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.naPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbObustaveO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.obustaveO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbPorezO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.porezO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbPorezT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.porezT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbCommisionT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.commisionT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbOtiOvtiT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.otiOvtiT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbBonusT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.bonusT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbNetoO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.netoO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cbNetoT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.netoT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.ceKurs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.cePrevoz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.ceDnevniTO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
