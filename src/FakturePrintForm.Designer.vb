<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FakturePrintForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FakturePrintForm))
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GCKreiranjeFaktura = New DevExpress.XtraEditors.GroupControl()
        Me.chkSmallFont = New DevExpress.XtraEditors.CheckEdit()
        Me.GCMemo = New DevExpress.XtraEditors.GroupControl()
        Me.rgMemo = New DevExpress.XtraEditors.RadioGroup()
        Me.GCOstalo = New DevExpress.XtraEditors.GroupControl()
        Me.chkElektronskiPecat = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUgovorInfo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPoGaranciji = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBruto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPorezInfo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBarkodovi = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPoGrupama = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNeto = New DevExpress.XtraEditors.CheckEdit()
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
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFiskal = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCKreiranjeFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCKreiranjeFaktura.SuspendLayout()
        CType(Me.chkSmallFont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCMemo.SuspendLayout()
        CType(Me.rgMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCOstalo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCOstalo.SuspendLayout()
        CType(Me.chkElektronskiPecat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUgovorInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoGaranciji.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPorezInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBarkodovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPoGrupama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNeto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 492)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkazi.TabIndex = 5
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'GCKreiranjeFaktura
        '
        Me.GCKreiranjeFaktura.Controls.Add(Me.chkSmallFont)
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCMemo)
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCOstalo)
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCOznakaNaDokumentu)
        Me.GCKreiranjeFaktura.Controls.Add(Me.GCVrstaDokumenta)
        Me.GCKreiranjeFaktura.Location = New System.Drawing.Point(12, 12)
        Me.GCKreiranjeFaktura.Name = "GCKreiranjeFaktura"
        Me.GCKreiranjeFaktura.Size = New System.Drawing.Size(521, 474)
        Me.GCKreiranjeFaktura.TabIndex = 0
        Me.GCKreiranjeFaktura.TabStop = True
        Me.GCKreiranjeFaktura.Text = "GCKreiranjeFaktura"
        '
        'chkSmallFont
        '
        Me.chkSmallFont.EnterMoveNextControl = True
        Me.chkSmallFont.Location = New System.Drawing.Point(439, 1)
        Me.chkSmallFont.Name = "chkSmallFont"
        Me.chkSmallFont.Properties.Caption = "Small Font"
        Me.chkSmallFont.Size = New System.Drawing.Size(78, 19)
        Me.chkSmallFont.TabIndex = 8
        '
        'GCMemo
        '
        Me.GCMemo.Controls.Add(Me.rgMemo)
        Me.GCMemo.Location = New System.Drawing.Point(5, 286)
        Me.GCMemo.Name = "GCMemo"
        Me.GCMemo.Size = New System.Drawing.Size(511, 52)
        Me.GCMemo.TabIndex = 2
        Me.GCMemo.TabStop = True
        Me.GCMemo.Text = "GCMemo"
        '
        'rgMemo
        '
        Me.rgMemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgMemo.EditValue = CShort(0)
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
        Me.GCOstalo.Controls.Add(Me.chkElektronskiPecat)
        Me.GCOstalo.Controls.Add(Me.chkUgovorInfo)
        Me.GCOstalo.Controls.Add(Me.chkPoGaranciji)
        Me.GCOstalo.Controls.Add(Me.chkBruto)
        Me.GCOstalo.Controls.Add(Me.chkPorezInfo)
        Me.GCOstalo.Controls.Add(Me.chkBarkodovi)
        Me.GCOstalo.Controls.Add(Me.chkPoGrupama)
        Me.GCOstalo.Controls.Add(Me.chkNeto)
        Me.GCOstalo.Controls.Add(Me.chkRokTrajanja)
        Me.GCOstalo.Controls.Add(Me.chkPrimalac)
        Me.GCOstalo.Controls.Add(Me.chkSerBrojevi)
        Me.GCOstalo.Controls.Add(Me.chkDodatniTekst)
        Me.GCOstalo.Controls.Add(Me.chkMasaZapremina)
        Me.GCOstalo.Controls.Add(Me.chkPopustInfo)
        Me.GCOstalo.Location = New System.Drawing.Point(5, 344)
        Me.GCOstalo.Name = "GCOstalo"
        Me.GCOstalo.Size = New System.Drawing.Size(511, 130)
        Me.GCOstalo.TabIndex = 3
        Me.GCOstalo.TabStop = True
        Me.GCOstalo.Text = "GCOstalo"
        '
        'chkElektronskiPecat
        '
        Me.chkElektronskiPecat.EnterMoveNextControl = True
        Me.chkElektronskiPecat.Location = New System.Drawing.Point(179, 101)
        Me.chkElektronskiPecat.Name = "chkElektronskiPecat"
        Me.chkElektronskiPecat.Properties.Caption = "chkElektronskiPecat"
        Me.chkElektronskiPecat.Size = New System.Drawing.Size(127, 19)
        Me.chkElektronskiPecat.TabIndex = 13
        Me.chkElektronskiPecat.TabStop = False
        Me.chkElektronskiPecat.Visible = False
        '
        'chkUgovorInfo
        '
        Me.chkUgovorInfo.EditValue = True
        Me.chkUgovorInfo.EnterMoveNextControl = True
        Me.chkUgovorInfo.Location = New System.Drawing.Point(365, 101)
        Me.chkUgovorInfo.Name = "chkUgovorInfo"
        Me.chkUgovorInfo.Properties.Caption = "chkUgovorInfo"
        Me.chkUgovorInfo.Size = New System.Drawing.Size(127, 19)
        Me.chkUgovorInfo.TabIndex = 12
        Me.chkUgovorInfo.TabStop = False
        '
        'chkPoGaranciji
        '
        Me.chkPoGaranciji.EnterMoveNextControl = True
        Me.chkPoGaranciji.Location = New System.Drawing.Point(365, 81)
        Me.chkPoGaranciji.Name = "chkPoGaranciji"
        Me.chkPoGaranciji.Properties.Caption = "chkPoGaranciji"
        Me.chkPoGaranciji.Size = New System.Drawing.Size(127, 19)
        Me.chkPoGaranciji.TabIndex = 11
        Me.chkPoGaranciji.TabStop = False
        '
        'chkBruto
        '
        Me.chkBruto.EnterMoveNextControl = True
        Me.chkBruto.Location = New System.Drawing.Point(365, 62)
        Me.chkBruto.Name = "chkBruto"
        Me.chkBruto.Properties.Caption = "chkBruto"
        Me.chkBruto.Size = New System.Drawing.Size(127, 19)
        Me.chkBruto.TabIndex = 10
        Me.chkBruto.TabStop = False
        '
        'chkPorezInfo
        '
        Me.chkPorezInfo.EditValue = CType(0, Byte)
        Me.chkPorezInfo.EnterMoveNextControl = True
        Me.chkPorezInfo.Location = New System.Drawing.Point(179, 62)
        Me.chkPorezInfo.Name = "chkPorezInfo"
        Me.chkPorezInfo.Properties.Caption = "chkPorezInfo"
        Me.chkPorezInfo.Properties.ValueChecked = CType(2, Byte)
        Me.chkPorezInfo.Properties.ValueGrayed = CType(1, Byte)
        Me.chkPorezInfo.Properties.ValueUnchecked = CType(0, Byte)
        Me.chkPorezInfo.Size = New System.Drawing.Size(127, 19)
        Me.chkPorezInfo.TabIndex = 6
        '
        'chkBarkodovi
        '
        Me.chkBarkodovi.EditValue = CType(0, Byte)
        Me.chkBarkodovi.EnterMoveNextControl = True
        Me.chkBarkodovi.Location = New System.Drawing.Point(365, 24)
        Me.chkBarkodovi.Name = "chkBarkodovi"
        Me.chkBarkodovi.Properties.AllowGrayed = True
        Me.chkBarkodovi.Properties.Caption = "chkBarkodovi"
        Me.chkBarkodovi.Properties.ValueChecked = CType(2, Byte)
        Me.chkBarkodovi.Properties.ValueGrayed = CType(1, Byte)
        Me.chkBarkodovi.Properties.ValueUnchecked = CType(0, Byte)
        Me.chkBarkodovi.Size = New System.Drawing.Size(127, 19)
        Me.chkBarkodovi.TabIndex = 8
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
        'chkNeto
        '
        Me.chkNeto.EnterMoveNextControl = True
        Me.chkNeto.Location = New System.Drawing.Point(365, 43)
        Me.chkNeto.Name = "chkNeto"
        Me.chkNeto.Properties.Caption = "chkNeto"
        Me.chkNeto.Size = New System.Drawing.Size(127, 19)
        Me.chkNeto.TabIndex = 9
        Me.chkNeto.TabStop = False
        '
        'chkRokTrajanja
        '
        Me.chkRokTrajanja.EnterMoveNextControl = True
        Me.chkRokTrajanja.Location = New System.Drawing.Point(179, 43)
        Me.chkRokTrajanja.Name = "chkRokTrajanja"
        Me.chkRokTrajanja.Properties.Caption = "chkRokTrajanja"
        Me.chkRokTrajanja.Size = New System.Drawing.Size(164, 19)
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
        Me.GCOznakaNaDokumentu.Location = New System.Drawing.Point(5, 228)
        Me.GCOznakaNaDokumentu.Name = "GCOznakaNaDokumentu"
        Me.GCOznakaNaDokumentu.Size = New System.Drawing.Size(511, 52)
        Me.GCOznakaNaDokumentu.TabIndex = 1
        Me.GCOznakaNaDokumentu.TabStop = True
        Me.GCOznakaNaDokumentu.Text = "GCOznakaNaDokumentu"
        '
        'rgOznakaNaDokumentu
        '
        Me.rgOznakaNaDokumentu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgOznakaNaDokumentu.EditValue = CShort(0)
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
        Me.GCVrstaDokumenta.Size = New System.Drawing.Size(511, 198)
        Me.GCVrstaDokumenta.TabIndex = 0
        Me.GCVrstaDokumenta.Text = "GCVrstaDokumenta"
        '
        'rgVrstaDokumenta
        '
        Me.rgVrstaDokumenta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgVrstaDokumenta.EditValue = CShort(0)
        Me.rgVrstaDokumenta.EnterMoveNextControl = True
        Me.rgVrstaDokumenta.Location = New System.Drawing.Point(2, 20)
        Me.rgVrstaDokumenta.Name = "rgVrstaDokumenta"
        Me.rgVrstaDokumenta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaDokumenta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaDokumenta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgVrstaDokumenta.Properties.Columns = 2
        Me.rgVrstaDokumenta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "faktura"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "faktura-otpremnica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "ponuda"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "garantni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "narudzbenica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "otpremnica"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "faktura valuta"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "knjizna obavijest"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Short), "faktura sa trošarinom"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(9, Short), "izlazna kalk"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(10, Short), "sl2 pdv"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(11, Short), "otpremnica2"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(12, Short), "faktra kompakt"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(13, Short), "otpremnic ( bark)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(14, Short), "katalog"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(15, Short), "fakt compact valuta"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(16, Short), "zaostaci"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(17, Short), "izlaz"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(18, Short), "nalog blagajni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(19, Short), "otplatni")})
        Me.rgVrstaDokumenta.Size = New System.Drawing.Size(507, 176)
        Me.rgVrstaDokumenta.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPrint.Location = New System.Drawing.Point(432, 492)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 32)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "btnPrint"
        '
        'btnFiskal
        '
        Me.btnFiskal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFiskal.Image = CType(resources.GetObject("btnFiskal.Image"), System.Drawing.Image)
        Me.btnFiskal.Location = New System.Drawing.Point(209, 492)
        Me.btnFiskal.Name = "btnFiskal"
        Me.btnFiskal.Size = New System.Drawing.Size(103, 32)
        Me.btnFiskal.TabIndex = 7
        Me.btnFiskal.Text = "Fiskaliziraj"
        '
        'FakturePrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(547, 531)
        Me.Controls.Add(Me.btnFiskal)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.GCKreiranjeFaktura)
        Me.Controls.Add(Me.btnOtkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FakturePrintForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FakturePrintForm"
        CType(Me.GCKreiranjeFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCKreiranjeFaktura.ResumeLayout(False)
        CType(Me.chkSmallFont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCMemo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCMemo.ResumeLayout(False)
        CType(Me.rgMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCOstalo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCOstalo.ResumeLayout(False)
        CType(Me.chkElektronskiPecat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUgovorInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoGaranciji.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPorezInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBarkodovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPoGrupama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNeto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCKreiranjeFaktura As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GCMemo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgMemo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCOstalo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkBarkodovi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPoGrupama As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNeto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkRokTrajanja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrimalac As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSerBrojevi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDodatniTekst As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMasaZapremina As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPopustInfo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GCOznakaNaDokumentu As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgOznakaNaDokumentu As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GCVrstaDokumenta As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgVrstaDokumenta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFiskal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkPorezInfo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBruto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPoGaranciji As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSmallFont As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUgovorInfo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkElektronskiPecat As DevExpress.XtraEditors.CheckEdit
End Class
