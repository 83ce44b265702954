Partial Class GKGodisnjiObrasciForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GKGodisnjiObrasciForm))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.cePostoKapitala = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifraOpcine = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifraDjelatnosti = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJMBGRacunovodje = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelRacunovodje = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojDozvole = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAdresaRacunovodje = New DevExpress.XtraEditors.TextEdit()
        Me.lblRacunovodja = New DevExpress.XtraEditors.LabelControl()
        Me.txtRacunovodja = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRacun3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBanka3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRacun2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBanka2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRacun1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPIB = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJIB = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojPJ = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKantonalniPU = New DevExpress.XtraEditors.TextEdit()
        Me.dePeriodDo = New DevExpress.XtraEditors.DateEdit()
        Me.dePeriodOd = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDjelatnost = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDirektor = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVecinskiVlasnik = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSud = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatumRegistracije = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSjediste = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpcinaSjedista = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBanka1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblNazivFirme = New DevExpress.XtraEditors.LabelControl()
        Me.txtNazivFirme = New DevExpress.XtraEditors.TextEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar = New DevExpress.XtraEditors.ProgressBarControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceGotivisnkiIndirektna = New DevExpress.XtraEditors.CheckEdit()
        Me.ceGotivisnkiTokovi = New DevExpress.XtraEditors.CheckEdit()
        Me.ceBU = New DevExpress.XtraEditors.CheckEdit()
        Me.ceBS = New DevExpress.XtraEditors.CheckEdit()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.ceBudgetKonta = New DevExpress.XtraEditors.CheckEdit()
        Me.txtBudgetNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.bn_Rashodi_FFS = New DevExpress.XtraEditors.CheckEdit()
        Me.bn_Prihodi_FFS = New DevExpress.XtraEditors.CheckEdit()
        Me.bn_Rashodi_Konsolidovani = New DevExpress.XtraEditors.CheckEdit()
        Me.bn_Prihodi_Konsolidovani = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac10 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac9 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac8 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac7 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac6 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac5 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac4 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac3 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac2 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_Obrazac1 = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_C_PotencijalneObaveze = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_B_OstalaDugotrajnaImovina = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_A_OstaliStalna = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_VodneNaknade = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_ZastitaPrirodneNesrece = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_GodisnjiInvesticije = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_PosebniPlace = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_NovcaniTokovi = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_KapitalniIzdaciFinansiranje = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_IzvrsenjeBudzeta = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_RacunPrihodaRashoda = New DevExpress.XtraEditors.CheckEdit()
        Me.budzet_BilansStanja = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPrintBudzet = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.ExcelGO = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKontaVodaNepogoda = New DevExpress.XtraEditors.TextEdit()
        Me.cboAce = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtFajlExcel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cePostoKapitala.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifraOpcine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifraDjelatnosti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJMBGRacunovodje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelRacunovodje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojDozvole.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdresaRacunovodje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacunovodja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanka3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanka2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRacun1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJIB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojPJ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKantonalniPU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePeriodOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDjelatnost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirektor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVecinskiVlasnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatumRegistracije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSjediste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpcinaSjedista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBanka1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNazivFirme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ceGotivisnkiIndirektna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceGotivisnkiTokovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBU.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.ceBudgetKonta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBudgetNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bn_Rashodi_FFS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bn_Prihodi_FFS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bn_Rashodi_Konsolidovani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bn_Prihodi_Konsolidovani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_Obrazac1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_C_PotencijalneObaveze.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_B_OstalaDugotrajnaImovina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_A_OstaliStalna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_VodneNaknade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_ZastitaPrirodneNesrece.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_GodisnjiInvesticije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_PosebniPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_NovcaniTokovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_KapitalniIzdaciFinansiranje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_IzvrsenjeBudzeta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_RacunPrihodaRashoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.budzet_BilansStanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.txtKontaVodaNepogoda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFajlExcel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.btnSnimi)
        Me.GroupControl1.Controls.Add(Me.cePostoKapitala)
        Me.GroupControl1.Controls.Add(Me.LabelControl26)
        Me.GroupControl1.Controls.Add(Me.txtSifraOpcine)
        Me.GroupControl1.Controls.Add(Me.LabelControl25)
        Me.GroupControl1.Controls.Add(Me.txtSifraDjelatnosti)
        Me.GroupControl1.Controls.Add(Me.LabelControl23)
        Me.GroupControl1.Controls.Add(Me.txtJMBGRacunovodje)
        Me.GroupControl1.Controls.Add(Me.LabelControl22)
        Me.GroupControl1.Controls.Add(Me.txtTelRacunovodje)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.txtBrojDozvole)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.txtAdresaRacunovodje)
        Me.GroupControl1.Controls.Add(Me.lblRacunovodja)
        Me.GroupControl1.Controls.Add(Me.txtRacunovodja)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.txtRacun3)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.txtBanka3)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.txtRacun2)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.txtBanka2)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.txtRacun1)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.txtPIB)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.txtJIB)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.txtBrojPJ)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.txtKantonalniPU)
        Me.GroupControl1.Controls.Add(Me.dePeriodDo)
        Me.GroupControl1.Controls.Add(Me.dePeriodOd)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.txtDjelatnost)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.txtDirektor)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtVecinskiVlasnik)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txtSud)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txtDatumRegistracije)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txtSjediste)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtOpcinaSjedista)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtBanka1)
        Me.GroupControl1.Controls.Add(Me.lblNazivFirme)
        Me.GroupControl1.Controls.Add(Me.txtNazivFirme)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(877, 413)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.TabStop = True
        Me.GroupControl1.Text = "Osnovni podaci"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.Location = New System.Drawing.Point(748, 372)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 34)
        Me.btnSnimi.TabIndex = 6
        Me.btnSnimi.Text = "Snimi"
        '
        'cePostoKapitala
        '
        Me.cePostoKapitala.EnterMoveNextControl = True
        Me.cePostoKapitala.Location = New System.Drawing.Point(173, 180)
        Me.cePostoKapitala.Name = "cePostoKapitala"
        Me.cePostoKapitala.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePostoKapitala.Properties.Appearance.Options.UseFont = True
        Me.cePostoKapitala.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePostoKapitala.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePostoKapitala.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePostoKapitala.Properties.DisplayFormat.FormatString = "n2"
        Me.cePostoKapitala.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePostoKapitala.Properties.EditFormat.FormatString = "n2"
        Me.cePostoKapitala.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePostoKapitala.Properties.Mask.EditMask = "n2"
        Me.cePostoKapitala.Size = New System.Drawing.Size(213, 20)
        Me.cePostoKapitala.TabIndex = 13
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl26.Location = New System.Drawing.Point(436, 27)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl26.TabIndex = 31
        Me.LabelControl26.Text = "Šifra općine:"
        '
        'txtSifraOpcine
        '
        Me.txtSifraOpcine.EnterMoveNextControl = True
        Me.txtSifraOpcine.Location = New System.Drawing.Point(579, 24)
        Me.txtSifraOpcine.Name = "txtSifraOpcine"
        Me.txtSifraOpcine.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifraOpcine.Properties.Appearance.Options.UseFont = True
        Me.txtSifraOpcine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifraOpcine.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifraOpcine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifraOpcine.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSifraOpcine.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtSifraOpcine.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSifraOpcine.Properties.MaxLength = 5
        Me.txtSifraOpcine.Properties.ReadOnly = True
        Me.txtSifraOpcine.Size = New System.Drawing.Size(213, 20)
        Me.txtSifraOpcine.TabIndex = 32
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl25.Location = New System.Drawing.Point(18, 391)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl25.TabIndex = 29
        Me.LabelControl25.Text = "Šifra djelatnosti:"
        '
        'txtSifraDjelatnosti
        '
        Me.txtSifraDjelatnosti.EnterMoveNextControl = True
        Me.txtSifraDjelatnosti.Location = New System.Drawing.Point(173, 388)
        Me.txtSifraDjelatnosti.Name = "txtSifraDjelatnosti"
        Me.txtSifraDjelatnosti.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifraDjelatnosti.Properties.Appearance.Options.UseFont = True
        Me.txtSifraDjelatnosti.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifraDjelatnosti.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifraDjelatnosti.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifraDjelatnosti.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSifraDjelatnosti.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtSifraDjelatnosti.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSifraDjelatnosti.Properties.MaxLength = 8
        Me.txtSifraDjelatnosti.Properties.ReadOnly = True
        Me.txtSifraDjelatnosti.Size = New System.Drawing.Size(213, 20)
        Me.txtSifraDjelatnosti.TabIndex = 30
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl23.Location = New System.Drawing.Point(436, 313)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl23.TabIndex = 53
        Me.LabelControl23.Text = "JMBG računovođe:"
        '
        'txtJMBGRacunovodje
        '
        Me.txtJMBGRacunovodje.EnterMoveNextControl = True
        Me.txtJMBGRacunovodje.Location = New System.Drawing.Point(579, 310)
        Me.txtJMBGRacunovodje.Name = "txtJMBGRacunovodje"
        Me.txtJMBGRacunovodje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtJMBGRacunovodje.Properties.Appearance.Options.UseFont = True
        Me.txtJMBGRacunovodje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJMBGRacunovodje.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtJMBGRacunovodje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJMBGRacunovodje.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtJMBGRacunovodje.Properties.MaxLength = 16
        Me.txtJMBGRacunovodje.Size = New System.Drawing.Size(213, 20)
        Me.txtJMBGRacunovodje.TabIndex = 54
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl22.Location = New System.Drawing.Point(436, 287)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl22.TabIndex = 51
        Me.LabelControl22.Text = "Telefon računovođe:"
        '
        'txtTelRacunovodje
        '
        Me.txtTelRacunovodje.EnterMoveNextControl = True
        Me.txtTelRacunovodje.Location = New System.Drawing.Point(579, 284)
        Me.txtTelRacunovodje.Name = "txtTelRacunovodje"
        Me.txtTelRacunovodje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTelRacunovodje.Properties.Appearance.Options.UseFont = True
        Me.txtTelRacunovodje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTelRacunovodje.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTelRacunovodje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTelRacunovodje.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTelRacunovodje.Properties.MaxLength = 20
        Me.txtTelRacunovodje.Size = New System.Drawing.Size(213, 20)
        Me.txtTelRacunovodje.TabIndex = 52
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl21.Location = New System.Drawing.Point(436, 261)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl21.TabIndex = 49
        Me.LabelControl21.Text = "Broj dozvole:"
        '
        'txtBrojDozvole
        '
        Me.txtBrojDozvole.EnterMoveNextControl = True
        Me.txtBrojDozvole.Location = New System.Drawing.Point(579, 258)
        Me.txtBrojDozvole.Name = "txtBrojDozvole"
        Me.txtBrojDozvole.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojDozvole.Properties.Appearance.Options.UseFont = True
        Me.txtBrojDozvole.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojDozvole.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojDozvole.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojDozvole.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBrojDozvole.Properties.MaxLength = 30
        Me.txtBrojDozvole.Size = New System.Drawing.Size(213, 20)
        Me.txtBrojDozvole.TabIndex = 50
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl20.Location = New System.Drawing.Point(436, 235)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl20.TabIndex = 47
        Me.LabelControl20.Text = "Adresa računovođe:"
        '
        'txtAdresaRacunovodje
        '
        Me.txtAdresaRacunovodje.EnterMoveNextControl = True
        Me.txtAdresaRacunovodje.Location = New System.Drawing.Point(579, 232)
        Me.txtAdresaRacunovodje.Name = "txtAdresaRacunovodje"
        Me.txtAdresaRacunovodje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAdresaRacunovodje.Properties.Appearance.Options.UseFont = True
        Me.txtAdresaRacunovodje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtAdresaRacunovodje.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtAdresaRacunovodje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAdresaRacunovodje.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtAdresaRacunovodje.Properties.MaxLength = 50
        Me.txtAdresaRacunovodje.Size = New System.Drawing.Size(213, 20)
        Me.txtAdresaRacunovodje.TabIndex = 48
        '
        'lblRacunovodja
        '
        Me.lblRacunovodja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRacunovodja.Appearance.Options.UseFont = True
        Me.lblRacunovodja.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRacunovodja.Location = New System.Drawing.Point(436, 209)
        Me.lblRacunovodja.Name = "lblRacunovodja"
        Me.lblRacunovodja.Size = New System.Drawing.Size(64, 13)
        Me.lblRacunovodja.TabIndex = 45
        Me.lblRacunovodja.Text = "Računovođa:"
        '
        'txtRacunovodja
        '
        Me.txtRacunovodja.EnterMoveNextControl = True
        Me.txtRacunovodja.Location = New System.Drawing.Point(579, 206)
        Me.txtRacunovodja.Name = "txtRacunovodja"
        Me.txtRacunovodja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacunovodja.Properties.Appearance.Options.UseFont = True
        Me.txtRacunovodja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRacunovodja.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacunovodja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRacunovodja.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRacunovodja.Properties.MaxLength = 50
        Me.txtRacunovodja.Size = New System.Drawing.Size(213, 20)
        Me.txtRacunovodja.TabIndex = 46
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl19.Location = New System.Drawing.Point(436, 183)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl19.TabIndex = 43
        Me.LabelControl19.Text = "Banka 3 račun:"
        '
        'txtRacun3
        '
        Me.txtRacun3.EnterMoveNextControl = True
        Me.txtRacun3.Location = New System.Drawing.Point(579, 180)
        Me.txtRacun3.Name = "txtRacun3"
        Me.txtRacun3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacun3.Properties.Appearance.Options.UseFont = True
        Me.txtRacun3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRacun3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacun3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRacun3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRacun3.Properties.MaxLength = 16
        Me.txtRacun3.Size = New System.Drawing.Size(213, 20)
        Me.txtRacun3.TabIndex = 44
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl18.Location = New System.Drawing.Point(436, 157)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl18.TabIndex = 41
        Me.LabelControl18.Text = "Banka 3:"
        '
        'txtBanka3
        '
        Me.txtBanka3.EnterMoveNextControl = True
        Me.txtBanka3.Location = New System.Drawing.Point(579, 154)
        Me.txtBanka3.Name = "txtBanka3"
        Me.txtBanka3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBanka3.Properties.Appearance.Options.UseFont = True
        Me.txtBanka3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBanka3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBanka3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBanka3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBanka3.Properties.MaxLength = 50
        Me.txtBanka3.Size = New System.Drawing.Size(213, 20)
        Me.txtBanka3.TabIndex = 42
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl17.Location = New System.Drawing.Point(436, 131)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl17.TabIndex = 39
        Me.LabelControl17.Text = "Banka 2 račun:"
        '
        'txtRacun2
        '
        Me.txtRacun2.EnterMoveNextControl = True
        Me.txtRacun2.Location = New System.Drawing.Point(579, 128)
        Me.txtRacun2.Name = "txtRacun2"
        Me.txtRacun2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacun2.Properties.Appearance.Options.UseFont = True
        Me.txtRacun2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRacun2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacun2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRacun2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRacun2.Properties.MaxLength = 16
        Me.txtRacun2.Size = New System.Drawing.Size(213, 20)
        Me.txtRacun2.TabIndex = 40
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl16.Location = New System.Drawing.Point(436, 105)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl16.TabIndex = 37
        Me.LabelControl16.Text = "Banka 2:"
        '
        'txtBanka2
        '
        Me.txtBanka2.EnterMoveNextControl = True
        Me.txtBanka2.Location = New System.Drawing.Point(579, 102)
        Me.txtBanka2.Name = "txtBanka2"
        Me.txtBanka2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBanka2.Properties.Appearance.Options.UseFont = True
        Me.txtBanka2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBanka2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBanka2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBanka2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBanka2.Properties.MaxLength = 50
        Me.txtBanka2.Size = New System.Drawing.Size(213, 20)
        Me.txtBanka2.TabIndex = 38
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl15.Location = New System.Drawing.Point(436, 79)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl15.TabIndex = 35
        Me.LabelControl15.Text = "Banka 1 račun:"
        '
        'txtRacun1
        '
        Me.txtRacun1.EnterMoveNextControl = True
        Me.txtRacun1.Location = New System.Drawing.Point(579, 76)
        Me.txtRacun1.Name = "txtRacun1"
        Me.txtRacun1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacun1.Properties.Appearance.Options.UseFont = True
        Me.txtRacun1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRacun1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRacun1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRacun1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRacun1.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtRacun1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtRacun1.Properties.MaxLength = 20
        Me.txtRacun1.Properties.ReadOnly = True
        Me.txtRacun1.Size = New System.Drawing.Size(213, 20)
        Me.txtRacun1.TabIndex = 36
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl14.Location = New System.Drawing.Point(18, 365)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl14.TabIndex = 27
        Me.LabelControl14.Text = "PDV broj:"
        '
        'txtPIB
        '
        Me.txtPIB.EnterMoveNextControl = True
        Me.txtPIB.Location = New System.Drawing.Point(173, 362)
        Me.txtPIB.Name = "txtPIB"
        Me.txtPIB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIB.Properties.Appearance.Options.UseFont = True
        Me.txtPIB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPIB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPIB.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPIB.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtPIB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPIB.Properties.MaxLength = 12
        Me.txtPIB.Properties.ReadOnly = True
        Me.txtPIB.Size = New System.Drawing.Size(213, 20)
        Me.txtPIB.TabIndex = 28
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl13.Location = New System.Drawing.Point(18, 339)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl13.TabIndex = 25
        Me.LabelControl13.Text = "Identifikacioni broj:"
        '
        'txtJIB
        '
        Me.txtJIB.EnterMoveNextControl = True
        Me.txtJIB.Location = New System.Drawing.Point(173, 336)
        Me.txtJIB.Name = "txtJIB"
        Me.txtJIB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtJIB.Properties.Appearance.Options.UseFont = True
        Me.txtJIB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtJIB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtJIB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtJIB.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtJIB.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtJIB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtJIB.Properties.MaxLength = 13
        Me.txtJIB.Properties.ReadOnly = True
        Me.txtJIB.Size = New System.Drawing.Size(213, 20)
        Me.txtJIB.TabIndex = 26
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl12.Location = New System.Drawing.Point(18, 313)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "Broj poslonvnih jedinica:"
        '
        'txtBrojPJ
        '
        Me.txtBrojPJ.EnterMoveNextControl = True
        Me.txtBrojPJ.Location = New System.Drawing.Point(173, 310)
        Me.txtBrojPJ.Name = "txtBrojPJ"
        Me.txtBrojPJ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojPJ.Properties.Appearance.Options.UseFont = True
        Me.txtBrojPJ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojPJ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojPJ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojPJ.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBrojPJ.Properties.MaxLength = 10
        Me.txtBrojPJ.Size = New System.Drawing.Size(213, 20)
        Me.txtBrojPJ.TabIndex = 24
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl11.Location = New System.Drawing.Point(18, 287)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl11.TabIndex = 20
        Me.LabelControl11.Text = "Period izvještaja od/do:"
        '
        'txtKantonalniPU
        '
        Me.txtKantonalniPU.EnterMoveNextControl = True
        Me.txtKantonalniPU.Location = New System.Drawing.Point(173, 258)
        Me.txtKantonalniPU.Name = "txtKantonalniPU"
        Me.txtKantonalniPU.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKantonalniPU.Properties.Appearance.Options.UseFont = True
        Me.txtKantonalniPU.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKantonalniPU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKantonalniPU.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKantonalniPU.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKantonalniPU.Properties.MaxLength = 50
        Me.txtKantonalniPU.Size = New System.Drawing.Size(213, 20)
        Me.txtKantonalniPU.TabIndex = 19
        '
        'dePeriodDo
        '
        Me.dePeriodDo.EditValue = Nothing
        Me.dePeriodDo.EnterMoveNextControl = True
        Me.dePeriodDo.Location = New System.Drawing.Point(276, 283)
        Me.dePeriodDo.Name = "dePeriodDo"
        Me.dePeriodDo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dePeriodDo.Properties.Appearance.Options.UseFont = True
        Me.dePeriodDo.Properties.Appearance.Options.UseTextOptions = True
        Me.dePeriodDo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dePeriodDo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.dePeriodDo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dePeriodDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dePeriodDo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dePeriodDo.Properties.Mask.EditMask = ""
        Me.dePeriodDo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.dePeriodDo.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.dePeriodDo.Properties.NullDate = New Date(1939, 7, 7, 16, 34, 50, 0)
        Me.dePeriodDo.Size = New System.Drawing.Size(110, 20)
        Me.dePeriodDo.TabIndex = 22
        Me.dePeriodDo.Tag = "lblDatumDok"
        '
        'dePeriodOd
        '
        Me.dePeriodOd.EditValue = Nothing
        Me.dePeriodOd.EnterMoveNextControl = True
        Me.dePeriodOd.Location = New System.Drawing.Point(173, 283)
        Me.dePeriodOd.Name = "dePeriodOd"
        Me.dePeriodOd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dePeriodOd.Properties.Appearance.Options.UseFont = True
        Me.dePeriodOd.Properties.Appearance.Options.UseTextOptions = True
        Me.dePeriodOd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dePeriodOd.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.dePeriodOd.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dePeriodOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dePeriodOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dePeriodOd.Properties.Mask.EditMask = ""
        Me.dePeriodOd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.dePeriodOd.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.dePeriodOd.Properties.NullDate = New Date(1939, 7, 7, 16, 34, 35, 0)
        Me.dePeriodOd.Size = New System.Drawing.Size(97, 20)
        Me.dePeriodOd.TabIndex = 21
        Me.dePeriodOd.Tag = "lblDatumDok"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl10.Location = New System.Drawing.Point(18, 261)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl10.TabIndex = 18
        Me.LabelControl10.Text = "Kantonalni ured PU:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl9.Location = New System.Drawing.Point(18, 235)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Djelatnost:"
        '
        'txtDjelatnost
        '
        Me.txtDjelatnost.EnterMoveNextControl = True
        Me.txtDjelatnost.Location = New System.Drawing.Point(173, 232)
        Me.txtDjelatnost.Name = "txtDjelatnost"
        Me.txtDjelatnost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDjelatnost.Properties.Appearance.Options.UseFont = True
        Me.txtDjelatnost.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDjelatnost.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDjelatnost.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDjelatnost.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDjelatnost.Properties.MaxLength = 50
        Me.txtDjelatnost.Size = New System.Drawing.Size(213, 20)
        Me.txtDjelatnost.TabIndex = 17
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl8.Location = New System.Drawing.Point(18, 209)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Direktor:"
        '
        'txtDirektor
        '
        Me.txtDirektor.EnterMoveNextControl = True
        Me.txtDirektor.Location = New System.Drawing.Point(173, 206)
        Me.txtDirektor.Name = "txtDirektor"
        Me.txtDirektor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDirektor.Properties.Appearance.Options.UseFont = True
        Me.txtDirektor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDirektor.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDirektor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDirektor.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDirektor.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtDirektor.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtDirektor.Properties.MaxLength = 50
        Me.txtDirektor.Properties.ReadOnly = True
        Me.txtDirektor.Size = New System.Drawing.Size(213, 20)
        Me.txtDirektor.TabIndex = 15
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl7.Location = New System.Drawing.Point(18, 183)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "% kapitala već. vlasnika:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl6.Location = New System.Drawing.Point(18, 157)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Većinski vlasnik:"
        '
        'txtVecinskiVlasnik
        '
        Me.txtVecinskiVlasnik.EnterMoveNextControl = True
        Me.txtVecinskiVlasnik.Location = New System.Drawing.Point(173, 154)
        Me.txtVecinskiVlasnik.Name = "txtVecinskiVlasnik"
        Me.txtVecinskiVlasnik.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVecinskiVlasnik.Properties.Appearance.Options.UseFont = True
        Me.txtVecinskiVlasnik.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVecinskiVlasnik.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVecinskiVlasnik.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVecinskiVlasnik.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVecinskiVlasnik.Properties.MaxLength = 50
        Me.txtVecinskiVlasnik.Size = New System.Drawing.Size(213, 20)
        Me.txtVecinskiVlasnik.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl5.Location = New System.Drawing.Point(18, 131)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Broj sudskog rješenja:"
        '
        'txtSud
        '
        Me.txtSud.EnterMoveNextControl = True
        Me.txtSud.Location = New System.Drawing.Point(173, 128)
        Me.txtSud.Name = "txtSud"
        Me.txtSud.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSud.Properties.Appearance.Options.UseFont = True
        Me.txtSud.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSud.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSud.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSud.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSud.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtSud.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSud.Properties.MaxLength = 100
        Me.txtSud.Properties.ReadOnly = True
        Me.txtSud.Size = New System.Drawing.Size(213, 20)
        Me.txtSud.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(18, 105)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Datum registracije:"
        '
        'txtDatumRegistracije
        '
        Me.txtDatumRegistracije.EnterMoveNextControl = True
        Me.txtDatumRegistracije.Location = New System.Drawing.Point(173, 102)
        Me.txtDatumRegistracije.Name = "txtDatumRegistracije"
        Me.txtDatumRegistracije.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatumRegistracije.Properties.Appearance.Options.UseFont = True
        Me.txtDatumRegistracije.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDatumRegistracije.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDatumRegistracije.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDatumRegistracije.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDatumRegistracije.Properties.MaxLength = 20
        Me.txtDatumRegistracije.Size = New System.Drawing.Size(213, 20)
        Me.txtDatumRegistracije.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(18, 79)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Sjedište i adresa:"
        '
        'txtSjediste
        '
        Me.txtSjediste.EnterMoveNextControl = True
        Me.txtSjediste.Location = New System.Drawing.Point(173, 76)
        Me.txtSjediste.Name = "txtSjediste"
        Me.txtSjediste.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSjediste.Properties.Appearance.Options.UseFont = True
        Me.txtSjediste.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSjediste.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSjediste.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSjediste.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSjediste.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtSjediste.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSjediste.Properties.MaxLength = 50
        Me.txtSjediste.Properties.ReadOnly = True
        Me.txtSjediste.Size = New System.Drawing.Size(213, 20)
        Me.txtSjediste.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(18, 53)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Općina sjedišta firme:"
        '
        'txtOpcinaSjedista
        '
        Me.txtOpcinaSjedista.EnterMoveNextControl = True
        Me.txtOpcinaSjedista.Location = New System.Drawing.Point(173, 50)
        Me.txtOpcinaSjedista.Name = "txtOpcinaSjedista"
        Me.txtOpcinaSjedista.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpcinaSjedista.Properties.Appearance.Options.UseFont = True
        Me.txtOpcinaSjedista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpcinaSjedista.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOpcinaSjedista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpcinaSjedista.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtOpcinaSjedista.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtOpcinaSjedista.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtOpcinaSjedista.Properties.MaxLength = 40
        Me.txtOpcinaSjedista.Properties.ReadOnly = True
        Me.txtOpcinaSjedista.Size = New System.Drawing.Size(213, 20)
        Me.txtOpcinaSjedista.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(436, 53)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "Banka 1:"
        '
        'txtBanka1
        '
        Me.txtBanka1.EnterMoveNextControl = True
        Me.txtBanka1.Location = New System.Drawing.Point(579, 50)
        Me.txtBanka1.Name = "txtBanka1"
        Me.txtBanka1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBanka1.Properties.Appearance.Options.UseFont = True
        Me.txtBanka1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBanka1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBanka1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBanka1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBanka1.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtBanka1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBanka1.Properties.MaxLength = 50
        Me.txtBanka1.Properties.ReadOnly = True
        Me.txtBanka1.Size = New System.Drawing.Size(213, 20)
        Me.txtBanka1.TabIndex = 34
        '
        'lblNazivFirme
        '
        Me.lblNazivFirme.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazivFirme.Appearance.Options.UseFont = True
        Me.lblNazivFirme.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNazivFirme.Location = New System.Drawing.Point(18, 27)
        Me.lblNazivFirme.Name = "lblNazivFirme"
        Me.lblNazivFirme.Size = New System.Drawing.Size(57, 13)
        Me.lblNazivFirme.TabIndex = 0
        Me.lblNazivFirme.Text = "Naziv firme:"
        '
        'txtNazivFirme
        '
        Me.txtNazivFirme.EnterMoveNextControl = True
        Me.txtNazivFirme.Location = New System.Drawing.Point(173, 24)
        Me.txtNazivFirme.Name = "txtNazivFirme"
        Me.txtNazivFirme.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNazivFirme.Properties.Appearance.Options.UseFont = True
        Me.txtNazivFirme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNazivFirme.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNazivFirme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNazivFirme.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNazivFirme.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtNazivFirme.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtNazivFirme.Properties.MaxLength = 250
        Me.txtNazivFirme.Properties.ReadOnly = True
        Me.txtNazivFirme.Size = New System.Drawing.Size(213, 20)
        Me.txtNazivFirme.TabIndex = 1
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 516)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(0, 0)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Padding = New System.Windows.Forms.Padding(10, 10, 120, 0)
        Me.lblTIP.Size = New System.Drawing.Size(910, 54)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = resources.GetString("lblTIP.Text")
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Location = New System.Drawing.Point(752, 371)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(112, 34)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Printaj"
        '
        'OpenFD
        '
        Me.OpenFD.Title = "Export..."
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(12, 59)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Properties.Maximum = 11013
        Me.ProgressBar.Properties.Step = 1
        Me.ProgressBar.Size = New System.Drawing.Size(356, 34)
        Me.ProgressBar.TabIndex = 7
        Me.ProgressBar.Visible = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(824, 14)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(48, 48)
        Me.PictureEdit1.TabIndex = 8
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 60)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(888, 447)
        Me.XtraTabControl1.TabIndex = 9
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(883, 422)
        Me.XtraTabPage1.Text = "Osnovno"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.ceGotivisnkiIndirektna)
        Me.XtraTabPage2.Controls.Add(Me.ceGotivisnkiTokovi)
        Me.XtraTabPage2.Controls.Add(Me.ceBU)
        Me.XtraTabPage2.Controls.Add(Me.ceBS)
        Me.XtraTabPage2.Controls.Add(Me.PictureEdit3)
        Me.XtraTabPage2.Controls.Add(Me.btnPrint)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(883, 422)
        Me.XtraTabPage2.Text = "Printanje (Firme)"
        '
        'ceGotivisnkiIndirektna
        '
        Me.ceGotivisnkiIndirektna.Location = New System.Drawing.Point(191, 119)
        Me.ceGotivisnkiIndirektna.Name = "ceGotivisnkiIndirektna"
        Me.ceGotivisnkiIndirektna.Properties.Caption = "Izvještaj o Gotovinskim Tokovima (indirektna)"
        Me.ceGotivisnkiIndirektna.Size = New System.Drawing.Size(391, 19)
        Me.ceGotivisnkiIndirektna.TabIndex = 13
        '
        'ceGotivisnkiTokovi
        '
        Me.ceGotivisnkiTokovi.Location = New System.Drawing.Point(191, 94)
        Me.ceGotivisnkiTokovi.Name = "ceGotivisnkiTokovi"
        Me.ceGotivisnkiTokovi.Properties.Caption = "Izvještaj o Gotovinskim Tokovima (Direktna)"
        Me.ceGotivisnkiTokovi.Size = New System.Drawing.Size(391, 19)
        Me.ceGotivisnkiTokovi.TabIndex = 12
        '
        'ceBU
        '
        Me.ceBU.Location = New System.Drawing.Point(191, 69)
        Me.ceBU.Name = "ceBU"
        Me.ceBU.Properties.Caption = "Bilans Uspjeha"
        Me.ceBU.Size = New System.Drawing.Size(391, 19)
        Me.ceBU.TabIndex = 11
        '
        'ceBS
        '
        Me.ceBS.Location = New System.Drawing.Point(191, 44)
        Me.ceBS.Name = "ceBS"
        Me.ceBS.Properties.Caption = "Bilans Stanja"
        Me.ceBS.Size = New System.Drawing.Size(391, 19)
        Me.ceBS.TabIndex = 10
        '
        'PictureEdit3
        '
        Me.PictureEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit3.EditValue = resources.GetObject("PictureEdit3.EditValue")
        Me.PictureEdit3.Location = New System.Drawing.Point(816, 15)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Properties.ShowMenu = False
        Me.PictureEdit3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit3.Size = New System.Drawing.Size(48, 48)
        Me.PictureEdit3.TabIndex = 9
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.ceBudgetKonta)
        Me.XtraTabPage4.Controls.Add(Me.txtBudgetNapomena)
        Me.XtraTabPage4.Controls.Add(Me.bn_Rashodi_FFS)
        Me.XtraTabPage4.Controls.Add(Me.bn_Prihodi_FFS)
        Me.XtraTabPage4.Controls.Add(Me.bn_Rashodi_Konsolidovani)
        Me.XtraTabPage4.Controls.Add(Me.bn_Prihodi_Konsolidovani)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac10)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac9)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac8)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac7)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac6)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac5)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac4)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac3)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac2)
        Me.XtraTabPage4.Controls.Add(Me.budzet_Obrazac1)
        Me.XtraTabPage4.Controls.Add(Me.budzet_C_PotencijalneObaveze)
        Me.XtraTabPage4.Controls.Add(Me.budzet_B_OstalaDugotrajnaImovina)
        Me.XtraTabPage4.Controls.Add(Me.budzet_A_OstaliStalna)
        Me.XtraTabPage4.Controls.Add(Me.budzet_VodneNaknade)
        Me.XtraTabPage4.Controls.Add(Me.budzet_ZastitaPrirodneNesrece)
        Me.XtraTabPage4.Controls.Add(Me.budzet_GodisnjiInvesticije)
        Me.XtraTabPage4.Controls.Add(Me.budzet_PosebniPlace)
        Me.XtraTabPage4.Controls.Add(Me.budzet_NovcaniTokovi)
        Me.XtraTabPage4.Controls.Add(Me.budzet_KapitalniIzdaciFinansiranje)
        Me.XtraTabPage4.Controls.Add(Me.budzet_IzvrsenjeBudzeta)
        Me.XtraTabPage4.Controls.Add(Me.budzet_RacunPrihodaRashoda)
        Me.XtraTabPage4.Controls.Add(Me.budzet_BilansStanja)
        Me.XtraTabPage4.Controls.Add(Me.btnPrintBudzet)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(883, 422)
        Me.XtraTabPage4.Text = "Printanje (Budžet)"
        '
        'ceBudgetKonta
        '
        Me.ceBudgetKonta.Location = New System.Drawing.Point(596, 385)
        Me.ceBudgetKonta.Name = "ceBudgetKonta"
        Me.ceBudgetKonta.Properties.Caption = "Prikaži Konta"
        Me.ceBudgetKonta.Size = New System.Drawing.Size(89, 19)
        Me.ceBudgetKonta.TabIndex = 48
        '
        'txtBudgetNapomena
        '
        Me.txtBudgetNapomena.EnterMoveNextControl = True
        Me.txtBudgetNapomena.Location = New System.Drawing.Point(431, 386)
        Me.txtBudgetNapomena.Name = "txtBudgetNapomena"
        Me.txtBudgetNapomena.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBudgetNapomena.Properties.Appearance.Options.UseFont = True
        Me.txtBudgetNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBudgetNapomena.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBudgetNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBudgetNapomena.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBudgetNapomena.Properties.MaxLength = 200
        Me.txtBudgetNapomena.Size = New System.Drawing.Size(149, 20)
        Me.txtBudgetNapomena.TabIndex = 47
        '
        'bn_Rashodi_FFS
        '
        Me.bn_Rashodi_FFS.Location = New System.Drawing.Point(429, 362)
        Me.bn_Rashodi_FFS.Name = "bn_Rashodi_FFS"
        Me.bn_Rashodi_FFS.Properties.Caption = "Rashodi (FFS) - Obrazac 16"
        Me.bn_Rashodi_FFS.Size = New System.Drawing.Size(178, 19)
        Me.bn_Rashodi_FFS.TabIndex = 35
        '
        'bn_Prihodi_FFS
        '
        Me.bn_Prihodi_FFS.Location = New System.Drawing.Point(429, 337)
        Me.bn_Prihodi_FFS.Name = "bn_Prihodi_FFS"
        Me.bn_Prihodi_FFS.Properties.Caption = "Prihodi (FFS) - Obrazac 15"
        Me.bn_Prihodi_FFS.Size = New System.Drawing.Size(374, 19)
        Me.bn_Prihodi_FFS.TabIndex = 35
        '
        'bn_Rashodi_Konsolidovani
        '
        Me.bn_Rashodi_Konsolidovani.Location = New System.Drawing.Point(429, 312)
        Me.bn_Rashodi_Konsolidovani.Name = "bn_Rashodi_Konsolidovani"
        Me.bn_Rashodi_Konsolidovani.Properties.Caption = "Rashodi (Konsolidovani) - Obrazac 14"
        Me.bn_Rashodi_Konsolidovani.Size = New System.Drawing.Size(374, 19)
        Me.bn_Rashodi_Konsolidovani.TabIndex = 34
        '
        'bn_Prihodi_Konsolidovani
        '
        Me.bn_Prihodi_Konsolidovani.Location = New System.Drawing.Point(429, 287)
        Me.bn_Prihodi_Konsolidovani.Name = "bn_Prihodi_Konsolidovani"
        Me.bn_Prihodi_Konsolidovani.Properties.Caption = "Prihodi (Konsolidovani) - Obrazac 13"
        Me.bn_Prihodi_Konsolidovani.Size = New System.Drawing.Size(374, 19)
        Me.bn_Prihodi_Konsolidovani.TabIndex = 33
        '
        'budzet_Obrazac10
        '
        Me.budzet_Obrazac10.Location = New System.Drawing.Point(429, 242)
        Me.budzet_Obrazac10.Name = "budzet_Obrazac10"
        Me.budzet_Obrazac10.Properties.Caption = "Obrazac JP* - Izvještaj o izvršenju poslovnog plana Javnog preduzeća"
        Me.budzet_Obrazac10.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac10.TabIndex = 32
        '
        'budzet_Obrazac9
        '
        Me.budzet_Obrazac9.Location = New System.Drawing.Point(429, 217)
        Me.budzet_Obrazac9.Name = "budzet_Obrazac9"
        Me.budzet_Obrazac9.Properties.Caption = "Obrazac 9* - Rashodi, izdaci i doz.sred. po izvorima fin. za raz.-inv. proj."
        Me.budzet_Obrazac9.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac9.TabIndex = 31
        '
        'budzet_Obrazac8
        '
        Me.budzet_Obrazac8.Location = New System.Drawing.Point(429, 192)
        Me.budzet_Obrazac8.Name = "budzet_Obrazac8"
        Me.budzet_Obrazac8.Properties.Caption = "Obrazac 8 - Pregled prihoda, primitaka, rashoda i izdataka po ek. kat."
        Me.budzet_Obrazac8.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac8.TabIndex = 30
        '
        'budzet_Obrazac7
        '
        Me.budzet_Obrazac7.Location = New System.Drawing.Point(429, 167)
        Me.budzet_Obrazac7.Name = "budzet_Obrazac7"
        Me.budzet_Obrazac7.Properties.Caption = "Obrazac 7 - Registar neizmirenim obaveza"
        Me.budzet_Obrazac7.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac7.TabIndex = 29
        '
        'budzet_Obrazac6
        '
        Me.budzet_Obrazac6.Location = New System.Drawing.Point(429, 142)
        Me.budzet_Obrazac6.Name = "budzet_Obrazac6"
        Me.budzet_Obrazac6.Properties.Caption = "Obrazac 6* - Registar doznaka za tekuće rezerve budžeta"
        Me.budzet_Obrazac6.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac6.TabIndex = 28
        '
        'budzet_Obrazac5
        '
        Me.budzet_Obrazac5.Location = New System.Drawing.Point(429, 117)
        Me.budzet_Obrazac5.Name = "budzet_Obrazac5"
        Me.budzet_Obrazac5.Properties.Caption = "Obrazac 5* - Unakrsna klas.rashoda i izdataka budž.po ek. i funk. klas."
        Me.budzet_Obrazac5.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac5.TabIndex = 27
        '
        'budzet_Obrazac4
        '
        Me.budzet_Obrazac4.Location = New System.Drawing.Point(429, 92)
        Me.budzet_Obrazac4.Name = "budzet_Obrazac4"
        Me.budzet_Obrazac4.Properties.Caption = "Obrazac 4 - Posebni podaci o tekućim i kapitalnim transferima"
        Me.budzet_Obrazac4.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac4.TabIndex = 26
        '
        'budzet_Obrazac3
        '
        Me.budzet_Obrazac3.Location = New System.Drawing.Point(429, 67)
        Me.budzet_Obrazac3.Name = "budzet_Obrazac3"
        Me.budzet_Obrazac3.Properties.Caption = "Obrazac 3 - Neto plaće i naknade"
        Me.budzet_Obrazac3.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac3.TabIndex = 25
        '
        'budzet_Obrazac2
        '
        Me.budzet_Obrazac2.Location = New System.Drawing.Point(429, 42)
        Me.budzet_Obrazac2.Name = "budzet_Obrazac2"
        Me.budzet_Obrazac2.Properties.Caption = "Obrazac 2 - Rashodi i izdaci po ekonomskim kategorijama"
        Me.budzet_Obrazac2.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac2.TabIndex = 24
        '
        'budzet_Obrazac1
        '
        Me.budzet_Obrazac1.Location = New System.Drawing.Point(429, 17)
        Me.budzet_Obrazac1.Name = "budzet_Obrazac1"
        Me.budzet_Obrazac1.Properties.Caption = "Obrazac 1 - Pregled prihoda, primitka i fin. po ekonom. kategorijama"
        Me.budzet_Obrazac1.Size = New System.Drawing.Size(374, 19)
        Me.budzet_Obrazac1.TabIndex = 23
        '
        'budzet_C_PotencijalneObaveze
        '
        Me.budzet_C_PotencijalneObaveze.Location = New System.Drawing.Point(12, 292)
        Me.budzet_C_PotencijalneObaveze.Name = "budzet_C_PotencijalneObaveze"
        Me.budzet_C_PotencijalneObaveze.Properties.Caption = "*Ostali finansijski podaci (C) Potencijalne obaveze"
        Me.budzet_C_PotencijalneObaveze.Size = New System.Drawing.Size(346, 19)
        Me.budzet_C_PotencijalneObaveze.TabIndex = 22
        '
        'budzet_B_OstalaDugotrajnaImovina
        '
        Me.budzet_B_OstalaDugotrajnaImovina.Location = New System.Drawing.Point(12, 267)
        Me.budzet_B_OstalaDugotrajnaImovina.Name = "budzet_B_OstalaDugotrajnaImovina"
        Me.budzet_B_OstalaDugotrajnaImovina.Properties.Caption = "*Ostali finansijski podaci (B) Ostala dugotrajna imovina"
        Me.budzet_B_OstalaDugotrajnaImovina.Size = New System.Drawing.Size(346, 19)
        Me.budzet_B_OstalaDugotrajnaImovina.TabIndex = 21
        '
        'budzet_A_OstaliStalna
        '
        Me.budzet_A_OstaliStalna.Location = New System.Drawing.Point(12, 242)
        Me.budzet_A_OstaliStalna.Name = "budzet_A_OstaliStalna"
        Me.budzet_A_OstaliStalna.Properties.Caption = "Ostali finansijski podaci (A) Stalna sredstva u obliku stvari i prava"
        Me.budzet_A_OstaliStalna.Size = New System.Drawing.Size(346, 19)
        Me.budzet_A_OstaliStalna.TabIndex = 20
        '
        'budzet_VodneNaknade
        '
        Me.budzet_VodneNaknade.Location = New System.Drawing.Point(12, 217)
        Me.budzet_VodneNaknade.Name = "budzet_VodneNaknade"
        Me.budzet_VodneNaknade.Properties.Caption = "*Izvještaj o obračunatim i uplaćenim vodnim naknadama (OVN)"
        Me.budzet_VodneNaknade.Size = New System.Drawing.Size(346, 19)
        Me.budzet_VodneNaknade.TabIndex = 19
        '
        'budzet_ZastitaPrirodneNesrece
        '
        Me.budzet_ZastitaPrirodneNesrece.Location = New System.Drawing.Point(12, 192)
        Me.budzet_ZastitaPrirodneNesrece.Name = "budzet_ZastitaPrirodneNesrece"
        Me.budzet_ZastitaPrirodneNesrece.Properties.Caption = "*Izvještaj o obr.i upl.pos.nak. za zaš.od prir. i drug.nesreća (ZS)"
        Me.budzet_ZastitaPrirodneNesrece.Size = New System.Drawing.Size(346, 19)
        Me.budzet_ZastitaPrirodneNesrece.TabIndex = 18
        '
        'budzet_GodisnjiInvesticije
        '
        Me.budzet_GodisnjiInvesticije.Location = New System.Drawing.Point(12, 167)
        Me.budzet_GodisnjiInvesticije.Name = "budzet_GodisnjiInvesticije"
        Me.budzet_GodisnjiInvesticije.Properties.Caption = "*Godišnji izvještaj o investicijama (INV-01)"
        Me.budzet_GodisnjiInvesticije.Size = New System.Drawing.Size(346, 19)
        Me.budzet_GodisnjiInvesticije.TabIndex = 17
        '
        'budzet_PosebniPlace
        '
        Me.budzet_PosebniPlace.Location = New System.Drawing.Point(12, 142)
        Me.budzet_PosebniPlace.Name = "budzet_PosebniPlace"
        Me.budzet_PosebniPlace.Properties.Caption = "Posebni podaci o plaćama i broju zaposlenih (3)"
        Me.budzet_PosebniPlace.Size = New System.Drawing.Size(346, 19)
        Me.budzet_PosebniPlace.TabIndex = 16
        '
        'budzet_NovcaniTokovi
        '
        Me.budzet_NovcaniTokovi.Location = New System.Drawing.Point(12, 117)
        Me.budzet_NovcaniTokovi.Name = "budzet_NovcaniTokovi"
        Me.budzet_NovcaniTokovi.Properties.Caption = "Izvještaj o novčanim tokovima (NT)"
        Me.budzet_NovcaniTokovi.Size = New System.Drawing.Size(346, 19)
        Me.budzet_NovcaniTokovi.TabIndex = 15
        '
        'budzet_KapitalniIzdaciFinansiranje
        '
        Me.budzet_KapitalniIzdaciFinansiranje.Location = New System.Drawing.Point(12, 92)
        Me.budzet_KapitalniIzdaciFinansiranje.Name = "budzet_KapitalniIzdaciFinansiranje"
        Me.budzet_KapitalniIzdaciFinansiranje.Properties.Caption = "Izvještaj o kapitalnim izdacima i finansiranju (KIF)"
        Me.budzet_KapitalniIzdaciFinansiranje.Size = New System.Drawing.Size(346, 19)
        Me.budzet_KapitalniIzdaciFinansiranje.TabIndex = 14
        '
        'budzet_IzvrsenjeBudzeta
        '
        Me.budzet_IzvrsenjeBudzeta.Location = New System.Drawing.Point(12, 67)
        Me.budzet_IzvrsenjeBudzeta.Name = "budzet_IzvrsenjeBudzeta"
        Me.budzet_IzvrsenjeBudzeta.Properties.Caption = "Godišnji izvještaj o izvršenju budžeta (GIB)"
        Me.budzet_IzvrsenjeBudzeta.Size = New System.Drawing.Size(346, 19)
        Me.budzet_IzvrsenjeBudzeta.TabIndex = 13
        '
        'budzet_RacunPrihodaRashoda
        '
        Me.budzet_RacunPrihodaRashoda.Location = New System.Drawing.Point(12, 42)
        Me.budzet_RacunPrihodaRashoda.Name = "budzet_RacunPrihodaRashoda"
        Me.budzet_RacunPrihodaRashoda.Properties.Caption = "Račun prihoda i rashoda (PR)"
        Me.budzet_RacunPrihodaRashoda.Size = New System.Drawing.Size(346, 19)
        Me.budzet_RacunPrihodaRashoda.TabIndex = 12
        '
        'budzet_BilansStanja
        '
        Me.budzet_BilansStanja.Location = New System.Drawing.Point(12, 17)
        Me.budzet_BilansStanja.Name = "budzet_BilansStanja"
        Me.budzet_BilansStanja.Properties.Caption = "Bilans stanja (BS)"
        Me.budzet_BilansStanja.Size = New System.Drawing.Size(346, 19)
        Me.budzet_BilansStanja.TabIndex = 11
        '
        'btnPrintBudzet
        '
        Me.btnPrintBudzet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintBudzet.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrintBudzet.Appearance.Options.UseFont = True
        Me.btnPrintBudzet.Location = New System.Drawing.Point(757, 372)
        Me.btnPrintBudzet.Name = "btnPrintBudzet"
        Me.btnPrintBudzet.Size = New System.Drawing.Size(112, 34)
        Me.btnPrintBudzet.TabIndex = 3
        Me.btnPrintBudzet.Text = "Printaj"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.ExcelGO)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage3.Controls.Add(Me.txtKontaVodaNepogoda)
        Me.XtraTabPage3.Controls.Add(Me.cboAce)
        Me.XtraTabPage3.Controls.Add(Me.btnDownload)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage3.Controls.Add(Me.cboGodina)
        Me.XtraTabPage3.Controls.Add(Me.btnExport)
        Me.XtraTabPage3.Controls.Add(Me.PictureEdit1)
        Me.XtraTabPage3.Controls.Add(Me.btnBrowse)
        Me.XtraTabPage3.Controls.Add(Me.ProgressBar)
        Me.XtraTabPage3.Controls.Add(Me.txtFajlExcel)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(883, 422)
        Me.XtraTabPage3.Text = "Excel (Firme) v2"
        '
        'ExcelGO
        '
        Me.ExcelGO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExcelGO.Location = New System.Drawing.Point(12, 99)
        Me.ExcelGO.Name = "ExcelGO"
        Me.ExcelGO.Size = New System.Drawing.Size(859, 323)
        Me.ExcelGO.TabIndex = 69
        Me.ExcelGO.Text = "GO"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl28.Location = New System.Drawing.Point(229, 14)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(362, 13)
        Me.LabelControl28.TabIndex = 68
        Me.LabelControl28.Text = "Četiri Konta - dugovno za vodu i nepogode (PRIMJER: 450;4514;466;4672)"
        '
        'txtKontaVodaNepogoda
        '
        Me.txtKontaVodaNepogoda.EditValue = "450;4514;466;4672"
        Me.txtKontaVodaNepogoda.EnterMoveNextControl = True
        Me.txtKontaVodaNepogoda.Location = New System.Drawing.Point(229, 33)
        Me.txtKontaVodaNepogoda.Name = "txtKontaVodaNepogoda"
        Me.txtKontaVodaNepogoda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKontaVodaNepogoda.Properties.Appearance.Options.UseFont = True
        Me.txtKontaVodaNepogoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontaVodaNepogoda.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKontaVodaNepogoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontaVodaNepogoda.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtKontaVodaNepogoda.Properties.MaxLength = 255
        Me.txtKontaVodaNepogoda.Size = New System.Drawing.Size(257, 20)
        Me.txtKontaVodaNepogoda.TabIndex = 61
        '
        'cboAce
        '
        Me.cboAce.EnterMoveNextControl = True
        Me.cboAce.Location = New System.Drawing.Point(63, 33)
        Me.cboAce.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboAce.Name = "cboAce"
        Me.cboAce.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboAce.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboAce.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAce.Properties.NullText = ""
        Me.cboAce.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboAce.Properties.ShowFooter = False
        Me.cboAce.Properties.ShowHeader = False
        Me.cboAce.Size = New System.Drawing.Size(39, 20)
        Me.cboAce.TabIndex = 64
        Me.cboAce.Visible = False
        '
        'btnDownload
        '
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Location = New System.Drawing.Point(677, 59)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(112, 34)
        Me.btnDownload.TabIndex = 67
        Me.btnDownload.Text = "Download"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl27.Location = New System.Drawing.Point(610, 14)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl27.TabIndex = 62
        Me.LabelControl27.Text = "Download prazni obrazac:"
        '
        'cboGodina
        '
        Me.cboGodina.EnterMoveNextControl = True
        Me.cboGodina.Location = New System.Drawing.Point(610, 30)
        Me.cboGodina.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(179, 20)
        Me.cboGodina.TabIndex = 66
        '
        'btnExport
        '
        Me.btnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnExport.Appearance.Options.UseFont = True
        Me.btnExport.Location = New System.Drawing.Point(374, 59)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(112, 34)
        Me.btnExport.TabIndex = 65
        Me.btnExport.Text = "Excel Export"
        '
        'btnBrowse
        '
        Me.btnBrowse.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnBrowse.Appearance.Options.UseFont = True
        Me.btnBrowse.Location = New System.Drawing.Point(182, 10)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(28, 20)
        Me.btnBrowse.TabIndex = 57
        Me.btnBrowse.Text = "..."
        '
        'txtFajlExcel
        '
        Me.txtFajlExcel.EnterMoveNextControl = True
        Me.txtFajlExcel.Location = New System.Drawing.Point(12, 30)
        Me.txtFajlExcel.Name = "txtFajlExcel"
        Me.txtFajlExcel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtFajlExcel.Properties.Appearance.Options.UseFont = True
        Me.txtFajlExcel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFajlExcel.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtFajlExcel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFajlExcel.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFajlExcel.Properties.MaxLength = 255
        Me.txtFajlExcel.Size = New System.Drawing.Size(27, 20)
        Me.txtFajlExcel.TabIndex = 60
        Me.txtFajlExcel.Visible = False
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl24.Location = New System.Drawing.Point(12, 14)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(164, 13)
        Me.LabelControl24.TabIndex = 59
        Me.LabelControl24.Text = "Put do Excel datoteke za obrasce:"
        '
        'GKGodisnjiObrasciForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 562)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnIzlaz)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("GKGodisnjiObrasciForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(910, 594)
        Me.Name = "GKGodisnjiObrasciForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Godišnji obrasci"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cePostoKapitala.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifraOpcine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifraDjelatnosti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJMBGRacunovodje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelRacunovodje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojDozvole.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdresaRacunovodje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacunovodja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacun3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanka3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacun2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanka2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRacun1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJIB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojPJ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKantonalniPU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodDo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePeriodOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDjelatnost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirektor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVecinskiVlasnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatumRegistracije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSjediste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpcinaSjedista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBanka1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNazivFirme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.ceGotivisnkiIndirektna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceGotivisnkiTokovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBU.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.ceBudgetKonta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBudgetNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bn_Rashodi_FFS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bn_Prihodi_FFS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bn_Rashodi_Konsolidovani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bn_Prihodi_Konsolidovani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_Obrazac1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_C_PotencijalneObaveze.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_B_OstalaDugotrajnaImovina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_A_OstaliStalna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_VodneNaknade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_ZastitaPrirodneNesrece.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_GodisnjiInvesticije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_PosebniPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_NovcaniTokovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_KapitalniIzdaciFinansiranje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_IzvrsenjeBudzeta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_RacunPrihodaRashoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.budzet_BilansStanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.txtKontaVodaNepogoda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAce.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFajlExcel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
