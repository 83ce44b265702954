<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicnePostavkeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LicnePostavkeForm))
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.chkZvuk = New DevExpress.XtraEditors.CheckEdit()
        Me.lblBrojRekorda = New DevExpress.XtraEditors.LabelControl()
        Me.txtBrojRekorda = New DevExpress.XtraEditors.TextEdit()
        Me.cboUserGodine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblGodine = New DevExpress.XtraEditors.LabelControl()
        Me.lblPromjenaLozinke = New DevExpress.XtraEditors.LabelControl()
        Me.GCKreiranjeFaktura = New DevExpress.XtraEditors.GroupControl()
        Me.GCMemo = New DevExpress.XtraEditors.GroupControl()
        Me.rgMemo = New DevExpress.XtraEditors.RadioGroup()
        Me.GCOstalo = New DevExpress.XtraEditors.GroupControl()
        Me.chkPorezInfo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNetoFaktura = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPoGrupama = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBarkodovi = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRokTrajanja = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrimalac = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSerBrojevi = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDodatniTekst = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMasaZapremina = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPopustInfo = New DevExpress.XtraEditors.CheckEdit()
        Me.GCOznakaNaDokumentu = New DevExpress.XtraEditors.GroupControl()
        Me.rgOznakaNaDokumentu = New DevExpress.XtraEditors.RadioGroup()
        Me.GCVrstaDokumenta = New DevExpress.XtraEditors.GroupControl()
        Me.rgVrstaDokumenta = New DevExpress.XtraEditors.RadioGroup()
        Me.GCKalkulacije = New DevExpress.XtraEditors.GroupControl()
        Me.rgKalkulacije = New DevExpress.XtraEditors.RadioGroup()
        Me.chkAutoSakriGlavniMenu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOsnovniUnosKataloski = New DevExpress.XtraEditors.CheckEdit()
        Me.lblTeme = New DevExpress.XtraEditors.LabelControl()
        Me.cboSkins = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkAutoProtu = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.chkZvuk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojRekorda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUserGodine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCKreiranjeFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCKreiranjeFaktura.SuspendLayout()
        CType(Me.GCMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCMemo.SuspendLayout()
        CType(Me.rgMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCOstalo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCOstalo.SuspendLayout()
        CType(Me.chkPorezInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNetoFaktura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoGrupama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBarkodovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrimalac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSerBrojevi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDodatniTekst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMasaZapremina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPopustInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCOznakaNaDokumentu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCOznakaNaDokumentu.SuspendLayout()
        CType(Me.rgOznakaNaDokumentu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCVrstaDokumenta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCVrstaDokumenta.SuspendLayout()
        CType(Me.rgVrstaDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCKalkulacije, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCKalkulacije.SuspendLayout()
        CType(Me.rgKalkulacije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoSakriGlavniMenu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOsnovniUnosKataloski.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSkins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoProtu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(439, 557)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(94, 32)
        Me.btnSnimi.TabIndex = 11
        Me.btnSnimi.Text = "save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 557)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 32)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "kansel"
        '
        'chkZvuk
        '
        Me.chkZvuk.EnterMoveNextControl = True
        Me.chkZvuk.Location = New System.Drawing.Point(258, 38)
        Me.chkZvuk.Name = "chkZvuk"
        Me.chkZvuk.Properties.Caption = "chkZvuk"
        Me.chkZvuk.Size = New System.Drawing.Size(127, 19)
        Me.chkZvuk.TabIndex = 6
        '
        'lblBrojRekorda
        '
        Me.lblBrojRekorda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBrojRekorda.Location = New System.Drawing.Point(139, 572)
        Me.lblBrojRekorda.Name = "lblBrojRekorda"
        Me.lblBrojRekorda.Size = New System.Drawing.Size(69, 13)
        Me.lblBrojRekorda.TabIndex = 1
        Me.lblBrojRekorda.Text = "lblBrojRekorda"
        Me.lblBrojRekorda.Visible = False
        '
        'txtBrojRekorda
        '
        Me.txtBrojRekorda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBrojRekorda.EditValue = "100000"
        Me.txtBrojRekorda.EnterMoveNextControl = True
        Me.txtBrojRekorda.Location = New System.Drawing.Point(227, 569)
        Me.txtBrojRekorda.Name = "txtBrojRekorda"
        Me.txtBrojRekorda.Size = New System.Drawing.Size(71, 20)
        Me.txtBrojRekorda.TabIndex = 2
        Me.txtBrojRekorda.Visible = False
        '
        'cboUserGodine
        '
        Me.cboUserGodine.EnterMoveNextControl = True
        Me.cboUserGodine.Location = New System.Drawing.Point(114, 12)
        Me.cboUserGodine.Name = "cboUserGodine"
        Me.cboUserGodine.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboUserGodine.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboUserGodine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUserGodine.Size = New System.Drawing.Size(100, 20)
        Me.cboUserGodine.TabIndex = 1
        '
        'lblGodine
        '
        Me.lblGodine.Location = New System.Drawing.Point(27, 15)
        Me.lblGodine.Name = "lblGodine"
        Me.lblGodine.Size = New System.Drawing.Size(43, 13)
        Me.lblGodine.TabIndex = 0
        Me.lblGodine.Text = "lblGodine"
        '
        'lblPromjenaLozinke
        '
        Me.lblPromjenaLozinke.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPromjenaLozinke.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPromjenaLozinke.Location = New System.Drawing.Point(436, 41)
        Me.lblPromjenaLozinke.Name = "lblPromjenaLozinke"
        Me.lblPromjenaLozinke.Size = New System.Drawing.Size(90, 13)
        Me.lblPromjenaLozinke.TabIndex = 8
        Me.lblPromjenaLozinke.Text = "lblPromjenaLozinke"
        '
        'GCKreiranjeFaktura
        '
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCMemo)
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCOstalo)
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCOznakaNaDokumentu)
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCVrstaDokumenta)
        Me.GCKreiranjeFaktura.Location = New System.Drawing.Point(12, 145)
        Me.GCKreiranjeFaktura.Name = "GCKreiranjeFaktura"
        Me.GCKreiranjeFaktura.Size = New System.Drawing.Size(521, 403)
        Me.GCKreiranjeFaktura.TabIndex = 10
        Me.GCKreiranjeFaktura.TabStop = True
        Me.GCKreiranjeFaktura.Text = "GCKreiranjeFaktura"
        '
        'GCMemo
        '
        Me.GCMemo.Controls.Add(Me.rgMemo)
        Me.GCMemo.Location = New System.Drawing.Point(5, 236)
        Me.GCMemo.Name = "GCMemo"
        Me.GCMemo.Size = New System.Drawing.Size(511, 52)
        Me.GCMemo.TabIndex = 2
        Me.GCMemo.Text = "GCMemo"
        '
        'rgMemo
        '
        Me.rgMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgMemo.EditValue = CType(0, Short)
        Me.rgMemo.EnterMoveNextControl = True
        Me.rgMemo.Location = New System.Drawing.Point(2, 20)
        Me.rgMemo.Name = "rgMemo"
        Me.rgMemo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgMemo.Properties.Appearance.Options.UseBackColor = True
        Me.rgMemo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgMemo.Properties.Columns = 3
        Me.rgMemo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "sa memo"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "predefinirano"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "bez memo")})
        Me.rgMemo.Size = New System.Drawing.Size(507, 30)
        Me.rgMemo.TabIndex = 0
        '
        'GCOstalo
        '
        Me.GCOstalo.Controls.Add(Me.chkPorezInfo)
        Me.GCOstalo.Controls.Add(Me.chkNetoFaktura)
        Me.GCOstalo.Controls.Add(Me.chkPoGrupama)
        Me.GCOstalo.Controls.Add(Me.chkBarkodovi)
        Me.GCOstalo.Controls.Add(Me.chkRokTrajanja)
        Me.GCOstalo.Controls.Add(Me.chkPrimalac)
        Me.GCOstalo.Controls.Add(Me.chkSerBrojevi)
        Me.GCOstalo.Controls.Add(Me.chkDodatniTekst)
        Me.GCOstalo.Controls.Add(Me.chkMasaZapremina)
        Me.GCOstalo.Controls.Add(Me.chkPopustInfo)
        Me.GCOstalo.Location = New System.Drawing.Point(5, 294)
        Me.GCOstalo.Name = "GCOstalo"
        Me.GCOstalo.Size = New System.Drawing.Size(511, 105)
        Me.GCOstalo.TabIndex = 3
        Me.GCOstalo.Text = "GCOstalo"
        '
        'chkPorezInfo
        '
        Me.chkPorezInfo.EnterMoveNextControl = True
        Me.chkPorezInfo.Location = New System.Drawing.Point(360, 43)
        Me.chkPorezInfo.Name = "chkPorezInfo"
        Me.chkPorezInfo.Properties.Caption = "chkPorezInfo"
        Me.chkPorezInfo.Size = New System.Drawing.Size(127, 19)
        Me.chkPorezInfo.TabIndex = 9
        '
        'chkNetoFaktura
        '
        Me.chkNetoFaktura.EnterMoveNextControl = True
        Me.chkNetoFaktura.Location = New System.Drawing.Point(360, 24)
        Me.chkNetoFaktura.Name = "chkNetoFaktura"
        Me.chkNetoFaktura.Properties.Caption = "chkNetoFaktura"
        Me.chkNetoFaktura.Size = New System.Drawing.Size(127, 19)
        Me.chkNetoFaktura.TabIndex = 8
        '
        'chkPoGrupama
        '
        Me.chkPoGrupama.EnterMoveNextControl = True
        Me.chkPoGrupama.Location = New System.Drawing.Point(179, 81)
        Me.chkPoGrupama.Name = "chkPoGrupama"
        Me.chkPoGrupama.Properties.Caption = "chkPoGrupama"
        Me.chkPoGrupama.Size = New System.Drawing.Size(127, 19)
        Me.chkPoGrupama.TabIndex = 7
        '
        'chkBarkodovi
        '
        Me.chkBarkodovi.EnterMoveNextControl = True
        Me.chkBarkodovi.Location = New System.Drawing.Point(179, 62)
        Me.chkBarkodovi.Name = "chkBarkodovi"
        Me.chkBarkodovi.Properties.Caption = "chkBarkodovi"
        Me.chkBarkodovi.Size = New System.Drawing.Size(127, 19)
        Me.chkBarkodovi.TabIndex = 6
        '
        'chkRokTrajanja
        '
        Me.chkRokTrajanja.EnterMoveNextControl = True
        Me.chkRokTrajanja.Location = New System.Drawing.Point(179, 43)
        Me.chkRokTrajanja.Name = "chkRokTrajanja"
        Me.chkRokTrajanja.Properties.Caption = "chkRokTrajanja"
        Me.chkRokTrajanja.Size = New System.Drawing.Size(189, 19)
        Me.chkRokTrajanja.TabIndex = 5
        '
        'chkPrimalac
        '
        Me.chkPrimalac.EnterMoveNextControl = True
        Me.chkPrimalac.Location = New System.Drawing.Point(179, 24)
        Me.chkPrimalac.Name = "chkPrimalac"
        Me.chkPrimalac.Properties.Caption = "chkPrimalac"
        Me.chkPrimalac.Size = New System.Drawing.Size(127, 19)
        Me.chkPrimalac.TabIndex = 4
        '
        'chkSerBrojevi
        '
        Me.chkSerBrojevi.EnterMoveNextControl = True
        Me.chkSerBrojevi.Location = New System.Drawing.Point(8, 81)
        Me.chkSerBrojevi.Name = "chkSerBrojevi"
        Me.chkSerBrojevi.Properties.Caption = "chkSerBrojevi"
        Me.chkSerBrojevi.Size = New System.Drawing.Size(127, 19)
        Me.chkSerBrojevi.TabIndex = 3
        '
        'chkDodatniTekst
        '
        Me.chkDodatniTekst.EnterMoveNextControl = True
        Me.chkDodatniTekst.Location = New System.Drawing.Point(8, 62)
        Me.chkDodatniTekst.Name = "chkDodatniTekst"
        Me.chkDodatniTekst.Properties.Caption = "chkDodatniTekst"
        Me.chkDodatniTekst.Size = New System.Drawing.Size(127, 19)
        Me.chkDodatniTekst.TabIndex = 2
        '
        'chkMasaZapremina
        '
        Me.chkMasaZapremina.EnterMoveNextControl = True
        Me.chkMasaZapremina.Location = New System.Drawing.Point(8, 43)
        Me.chkMasaZapremina.Name = "chkMasaZapremina"
        Me.chkMasaZapremina.Properties.Caption = "chkMasaZapremina"
        Me.chkMasaZapremina.Size = New System.Drawing.Size(127, 19)
        Me.chkMasaZapremina.TabIndex = 1
        '
        'chkPopustInfo
        '
        Me.chkPopustInfo.EnterMoveNextControl = True
        Me.chkPopustInfo.Location = New System.Drawing.Point(8, 24)
        Me.chkPopustInfo.Name = "chkPopustInfo"
        Me.chkPopustInfo.Properties.Caption = "chkPopustInfo"
        Me.chkPopustInfo.Size = New System.Drawing.Size(127, 19)
        Me.chkPopustInfo.TabIndex = 0
        '
        'GCOznakaNaDokumentu
        '
        Me.GCOznakaNaDokumentu.Controls.Add(Me.rgOznakaNaDokumentu)
        Me.GCOznakaNaDokumentu.Location = New System.Drawing.Point(5, 178)
        Me.GCOznakaNaDokumentu.Name = "GCOznakaNaDokumentu"
        Me.GCOznakaNaDokumentu.Size = New System.Drawing.Size(511, 52)
        Me.GCOznakaNaDokumentu.TabIndex = 1
        Me.GCOznakaNaDokumentu.Text = "GCOznakaNaDokumentu"
        '
        'rgOznakaNaDokumentu
        '
        Me.rgOznakaNaDokumentu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgOznakaNaDokumentu.EditValue = CType(0, Short)
        Me.rgOznakaNaDokumentu.EnterMoveNextControl = True
        Me.rgOznakaNaDokumentu.Location = New System.Drawing.Point(2, 20)
        Me.rgOznakaNaDokumentu.Name = "rgOznakaNaDokumentu"
        Me.rgOznakaNaDokumentu.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgOznakaNaDokumentu.Properties.Appearance.Options.UseBackColor = True
        Me.rgOznakaNaDokumentu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgOznakaNaDokumentu.Properties.Columns = 4
        Me.rgOznakaNaDokumentu.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "original"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "kpija"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "bez oznake"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "plaĆenO")})
        Me.rgOznakaNaDokumentu.Size = New System.Drawing.Size(507, 30)
        Me.rgOznakaNaDokumentu.TabIndex = 0
        '
        'GCVrstaDokumenta
        '
        Me.GCVrstaDokumenta.Controls.Add(Me.rgVrstaDokumenta)
        Me.GCVrstaDokumenta.Location = New System.Drawing.Point(5, 24)
        Me.GCVrstaDokumenta.Name = "GCVrstaDokumenta"
        Me.GCVrstaDokumenta.Size = New System.Drawing.Size(511, 150)
        Me.GCVrstaDokumenta.TabIndex = 0
        Me.GCVrstaDokumenta.Text = "GCVrstaDokumenta"
        '
        'rgVrstaDokumenta
        '
        Me.rgVrstaDokumenta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrstaDokumenta.EditValue = CType(0, Short)
        Me.rgVrstaDokumenta.EnterMoveNextControl = True
        Me.rgVrstaDokumenta.Location = New System.Drawing.Point(2, 20)
        Me.rgVrstaDokumenta.Name = "rgVrstaDokumenta"
        Me.rgVrstaDokumenta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaDokumenta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaDokumenta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgVrstaDokumenta.Properties.Columns = 2
        Me.rgVrstaDokumenta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "faktura"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "faktura-otpremnica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "ponuda"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "garantni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "narudzbenica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "otpremnica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "faktura valuta"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "knjizna obavijest"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Short), "faktura sa trošarinom"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(9, Short), "izlazna kalk"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(10, Short), "SL-2 pdv"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(11, Short), "otpremnica2"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(12, Short), "faktura (compact)")})
        Me.rgVrstaDokumenta.Size = New System.Drawing.Size(507, 128)
        Me.rgVrstaDokumenta.TabIndex = 0
        '
        'GCKalkulacije
        '
        Me.GCKalkulacije.Controls.Add(Me.rgKalkulacije)
        Me.GCKalkulacije.Location = New System.Drawing.Point(12, 80)
        Me.GCKalkulacije.Name = "GCKalkulacije"
        Me.GCKalkulacije.Size = New System.Drawing.Size(521, 59)
        Me.GCKalkulacije.TabIndex = 9
        Me.GCKalkulacije.Text = "GCKalkulacije"
        '
        'rgKalkulacije
        '
        Me.rgKalkulacije.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgKalkulacije.EditValue = CType(0, Short)
        Me.rgKalkulacije.EnterMoveNextControl = True
        Me.rgKalkulacije.Location = New System.Drawing.Point(2, 20)
        Me.rgKalkulacije.Name = "rgKalkulacije"
        Me.rgKalkulacije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgKalkulacije.Properties.Appearance.Options.UseBackColor = True
        Me.rgKalkulacije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgKalkulacije.Properties.Columns = 2
        Me.rgKalkulacije.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "prošireni unoS"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "jednoStavni UnoS")})
        Me.rgKalkulacije.Size = New System.Drawing.Size(517, 37)
        Me.rgKalkulacije.TabIndex = 0
        '
        'chkAutoSakriGlavniMenu
        '
        Me.chkAutoSakriGlavniMenu.EnterMoveNextControl = True
        Me.chkAutoSakriGlavniMenu.Location = New System.Drawing.Point(25, 38)
        Me.chkAutoSakriGlavniMenu.Name = "chkAutoSakriGlavniMenu"
        Me.chkAutoSakriGlavniMenu.Properties.Caption = "chkAutoSakriGlavniMenu"
        Me.chkAutoSakriGlavniMenu.Size = New System.Drawing.Size(169, 19)
        Me.chkAutoSakriGlavniMenu.TabIndex = 4
        '
        'chkOsnovniUnosKataloski
        '
        Me.chkOsnovniUnosKataloski.EnterMoveNextControl = True
        Me.chkOsnovniUnosKataloski.Location = New System.Drawing.Point(25, 57)
        Me.chkOsnovniUnosKataloski.Name = "chkOsnovniUnosKataloski"
        Me.chkOsnovniUnosKataloski.Properties.Caption = "chkOsnovniUnosKataloski"
        Me.chkOsnovniUnosKataloski.Size = New System.Drawing.Size(169, 19)
        Me.chkOsnovniUnosKataloski.TabIndex = 5
        '
        'lblTeme
        '
        Me.lblTeme.Location = New System.Drawing.Point(262, 15)
        Me.lblTeme.Name = "lblTeme"
        Me.lblTeme.Size = New System.Drawing.Size(36, 13)
        Me.lblTeme.TabIndex = 2
        Me.lblTeme.Text = "lblTeme"
        '
        'cboSkins
        '
        Me.cboSkins.EnterMoveNextControl = True
        Me.cboSkins.Location = New System.Drawing.Point(319, 12)
        Me.cboSkins.Name = "cboSkins"
        Me.cboSkins.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboSkins.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboSkins.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSkins.Size = New System.Drawing.Size(185, 20)
        Me.cboSkins.TabIndex = 3
        '
        'chkAutoProtu
        '
        Me.chkAutoProtu.EnterMoveNextControl = True
        Me.chkAutoProtu.Location = New System.Drawing.Point(258, 57)
        Me.chkAutoProtu.Name = "chkAutoProtu"
        Me.chkAutoProtu.Properties.Caption = "chkAutoProtu"
        Me.chkAutoProtu.Size = New System.Drawing.Size(273, 19)
        Me.chkAutoProtu.TabIndex = 7
        '
        'LicnePostavkeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(545, 601)
        Me.Controls.Add(Me.chkAutoProtu)
        Me.Controls.Add(Me.lblTeme)
        Me.Controls.Add(Me.cboSkins)
        Me.Controls.Add(Me.chkOsnovniUnosKataloski)
        Me.Controls.Add(Me.chkAutoSakriGlavniMenu)
        Me.Controls.Add(Me.GCKalkulacije)
        Me.Controls.Add(Me.GCKreiranjeFaktura)
        Me.Controls.Add(Me.lblPromjenaLozinke)
        Me.Controls.Add(Me.lblGodine)
        Me.Controls.Add(Me.cboUserGodine)
        Me.Controls.Add(Me.txtBrojRekorda)
        Me.Controls.Add(Me.lblBrojRekorda)
        Me.Controls.Add(Me.chkZvuk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSnimi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LicnePostavkeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LicnePostavkeForm"
        CType(Me.chkZvuk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojRekorda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUserGodine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCKreiranjeFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCKreiranjeFaktura.ResumeLayout(False)
        CType(Me.GCMemo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCMemo.ResumeLayout(False)
        CType(Me.rgMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCOstalo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCOstalo.ResumeLayout(False)
        CType(Me.chkPorezInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNetoFaktura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoGrupama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBarkodovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRokTrajanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrimalac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSerBrojevi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDodatniTekst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMasaZapremina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPopustInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCOznakaNaDokumentu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCOznakaNaDokumentu.ResumeLayout(False)
        CType(Me.rgOznakaNaDokumentu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCVrstaDokumenta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCVrstaDokumenta.ResumeLayout(False)
        CType(Me.rgVrstaDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCKalkulacije, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCKalkulacije.ResumeLayout(False)
        CType(Me.rgKalkulacije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoSakriGlavniMenu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOsnovniUnosKataloski.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSkins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoProtu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkZvuk As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblBrojRekorda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojRekorda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboUserGodine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblGodine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPromjenaLozinke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCKreiranjeFaktura As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GCOstalo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkDodatniTekst As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMasaZapremina As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPopustInfo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCOznakaNaDokumentu As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgOznakaNaDokumentu As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCVrstaDokumenta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgVrstaDokumenta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCMemo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgMemo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkNetoFaktura As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPoGrupama As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBarkodovi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRokTrajanja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrimalac As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSerBrojevi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCKalkulacije As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgKalkulacije As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkAutoSakriGlavniMenu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOsnovniUnosKataloski As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblTeme As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSkins As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkPorezInfo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAutoProtu As DevExpress.XtraEditors.CheckEdit
End Class
