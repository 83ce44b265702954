<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ObracunPlataInvalidi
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
        Me.lblCijenaSa = New DevExpress.XtraEditors.LabelControl()
        Me.ceProjecna = New DevExpress.XtraEditors.CalcEdit()
        Me.GPProsjecna = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.ceIznosNakdnade = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ceStopa = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ceBrojInvalidaZaObracun = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ceBrojInvalidaUFirmi = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ceBrojInvalidaPotrebih = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceSvakih = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ceBrojZaposlenih = New DevExpress.XtraEditors.CalcEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.RG = New DevExpress.XtraEditors.RadioGroup()
        Me.GPBruto = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.ce2IznosNakdnade = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ce2Stopa = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ce2BrutoIznos = New DevExpress.XtraEditors.CalcEdit()
        CType(Me.ceProjecna.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPProsjecna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPProsjecna.SuspendLayout()
        CType(Me.ceIznosNakdnade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceStopa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBrojInvalidaZaObracun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBrojInvalidaUFirmi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBrojInvalidaPotrebih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSvakih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBrojZaposlenih.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GPBruto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GPBruto.SuspendLayout()
        CType(Me.ce2IznosNakdnade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce2Stopa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ce2BrutoIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCijenaSa
        '
        Me.lblCijenaSa.Location = New System.Drawing.Point(17, 38)
        Me.lblCijenaSa.Name = "lblCijenaSa"
        Me.lblCijenaSa.Size = New System.Drawing.Size(79, 13)
        Me.lblCijenaSa.TabIndex = 29
        Me.lblCijenaSa.Text = "Prosječna Plaća:"
        '
        'ceProjecna
        '
        Me.ceProjecna.EnterMoveNextControl = True
        Me.ceProjecna.Location = New System.Drawing.Point(162, 35)
        Me.ceProjecna.Name = "ceProjecna"
        Me.ceProjecna.Properties.Appearance.Options.UseTextOptions = True
        Me.ceProjecna.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceProjecna.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceProjecna.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceProjecna.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceProjecna.Properties.DisplayFormat.FormatString = "n2"
        Me.ceProjecna.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceProjecna.Properties.EditFormat.FormatString = "n2"
        Me.ceProjecna.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceProjecna.Properties.Mask.EditMask = "n2"
        Me.ceProjecna.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceProjecna.Properties.MaxLength = 13
        Me.ceProjecna.Size = New System.Drawing.Size(119, 20)
        Me.ceProjecna.TabIndex = 1
        '
        'GPProsjecna
        '
        Me.GPProsjecna.Controls.Add(Me.LabelControl7)
        Me.GPProsjecna.Controls.Add(Me.ceIznosNakdnade)
        Me.GPProsjecna.Controls.Add(Me.LabelControl6)
        Me.GPProsjecna.Controls.Add(Me.ceStopa)
        Me.GPProsjecna.Controls.Add(Me.LabelControl5)
        Me.GPProsjecna.Controls.Add(Me.ceBrojInvalidaZaObracun)
        Me.GPProsjecna.Controls.Add(Me.LabelControl4)
        Me.GPProsjecna.Controls.Add(Me.ceBrojInvalidaUFirmi)
        Me.GPProsjecna.Controls.Add(Me.LabelControl3)
        Me.GPProsjecna.Controls.Add(Me.ceBrojInvalidaPotrebih)
        Me.GPProsjecna.Controls.Add(Me.LabelControl2)
        Me.GPProsjecna.Controls.Add(Me.ceSvakih)
        Me.GPProsjecna.Controls.Add(Me.LabelControl1)
        Me.GPProsjecna.Controls.Add(Me.ceBrojZaposlenih)
        Me.GPProsjecna.Controls.Add(Me.ceProjecna)
        Me.GPProsjecna.Controls.Add(Me.lblCijenaSa)
        Me.GPProsjecna.Location = New System.Drawing.Point(12, 46)
        Me.GPProsjecna.Name = "GPProsjecna"
        Me.GPProsjecna.Size = New System.Drawing.Size(302, 250)
        Me.GPProsjecna.TabIndex = 0
        Me.GPProsjecna.Text = "Preko prosječne plaće"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(17, 220)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl7.TabIndex = 43
        Me.LabelControl7.Text = "Iznos Naknade KM:"
        '
        'ceIznosNakdnade
        '
        Me.ceIznosNakdnade.Enabled = False
        Me.ceIznosNakdnade.EnterMoveNextControl = True
        Me.ceIznosNakdnade.Location = New System.Drawing.Point(162, 217)
        Me.ceIznosNakdnade.Name = "ceIznosNakdnade"
        Me.ceIznosNakdnade.Properties.Appearance.Options.UseTextOptions = True
        Me.ceIznosNakdnade.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceIznosNakdnade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosNakdnade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosNakdnade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosNakdnade.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosNakdnade.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosNakdnade.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosNakdnade.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosNakdnade.Properties.Mask.EditMask = "n2"
        Me.ceIznosNakdnade.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceIznosNakdnade.Properties.MaxLength = 13
        Me.ceIznosNakdnade.Size = New System.Drawing.Size(119, 20)
        Me.ceIznosNakdnade.TabIndex = 8
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(17, 194)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl6.TabIndex = 41
        Me.LabelControl6.Text = "Stopa %:"
        '
        'ceStopa
        '
        Me.ceStopa.EnterMoveNextControl = True
        Me.ceStopa.Location = New System.Drawing.Point(162, 191)
        Me.ceStopa.Name = "ceStopa"
        Me.ceStopa.Properties.Appearance.Options.UseTextOptions = True
        Me.ceStopa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceStopa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStopa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStopa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStopa.Properties.DisplayFormat.FormatString = "n2"
        Me.ceStopa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStopa.Properties.EditFormat.FormatString = "n2"
        Me.ceStopa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStopa.Properties.Mask.EditMask = "n2"
        Me.ceStopa.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceStopa.Properties.MaxLength = 13
        Me.ceStopa.Size = New System.Drawing.Size(119, 20)
        Me.ceStopa.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(17, 168)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl5.TabIndex = 39
        Me.LabelControl5.Text = "Broj Invalida za Obračun:"
        '
        'ceBrojInvalidaZaObracun
        '
        Me.ceBrojInvalidaZaObracun.Enabled = False
        Me.ceBrojInvalidaZaObracun.EnterMoveNextControl = True
        Me.ceBrojInvalidaZaObracun.Location = New System.Drawing.Point(162, 165)
        Me.ceBrojInvalidaZaObracun.Name = "ceBrojInvalidaZaObracun"
        Me.ceBrojInvalidaZaObracun.Properties.Appearance.Options.UseTextOptions = True
        Me.ceBrojInvalidaZaObracun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceBrojInvalidaZaObracun.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBrojInvalidaZaObracun.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBrojInvalidaZaObracun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBrojInvalidaZaObracun.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBrojInvalidaZaObracun.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojInvalidaZaObracun.Properties.EditFormat.FormatString = "n2"
        Me.ceBrojInvalidaZaObracun.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojInvalidaZaObracun.Properties.Mask.EditMask = "n2"
        Me.ceBrojInvalidaZaObracun.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceBrojInvalidaZaObracun.Properties.MaxLength = 13
        Me.ceBrojInvalidaZaObracun.Size = New System.Drawing.Size(119, 20)
        Me.ceBrojInvalidaZaObracun.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(17, 142)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl4.TabIndex = 37
        Me.LabelControl4.Text = "Broj Invalida u Firmi:"
        '
        'ceBrojInvalidaUFirmi
        '
        Me.ceBrojInvalidaUFirmi.EnterMoveNextControl = True
        Me.ceBrojInvalidaUFirmi.Location = New System.Drawing.Point(162, 139)
        Me.ceBrojInvalidaUFirmi.Name = "ceBrojInvalidaUFirmi"
        Me.ceBrojInvalidaUFirmi.Properties.Appearance.Options.UseTextOptions = True
        Me.ceBrojInvalidaUFirmi.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceBrojInvalidaUFirmi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBrojInvalidaUFirmi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBrojInvalidaUFirmi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBrojInvalidaUFirmi.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBrojInvalidaUFirmi.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojInvalidaUFirmi.Properties.EditFormat.FormatString = "n2"
        Me.ceBrojInvalidaUFirmi.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojInvalidaUFirmi.Properties.Mask.EditMask = "n2"
        Me.ceBrojInvalidaUFirmi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceBrojInvalidaUFirmi.Properties.MaxLength = 13
        Me.ceBrojInvalidaUFirmi.Size = New System.Drawing.Size(119, 20)
        Me.ceBrojInvalidaUFirmi.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(17, 116)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(113, 13)
        Me.LabelControl3.TabIndex = 35
        Me.LabelControl3.Text = "Broj Invalida Potrebnih:"
        '
        'ceBrojInvalidaPotrebih
        '
        Me.ceBrojInvalidaPotrebih.Enabled = False
        Me.ceBrojInvalidaPotrebih.EnterMoveNextControl = True
        Me.ceBrojInvalidaPotrebih.Location = New System.Drawing.Point(162, 113)
        Me.ceBrojInvalidaPotrebih.Name = "ceBrojInvalidaPotrebih"
        Me.ceBrojInvalidaPotrebih.Properties.Appearance.Options.UseTextOptions = True
        Me.ceBrojInvalidaPotrebih.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceBrojInvalidaPotrebih.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBrojInvalidaPotrebih.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBrojInvalidaPotrebih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBrojInvalidaPotrebih.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBrojInvalidaPotrebih.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojInvalidaPotrebih.Properties.EditFormat.FormatString = "n2"
        Me.ceBrojInvalidaPotrebih.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojInvalidaPotrebih.Properties.Mask.EditMask = "n2"
        Me.ceBrojInvalidaPotrebih.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceBrojInvalidaPotrebih.Properties.MaxLength = 13
        Me.ceBrojInvalidaPotrebih.Size = New System.Drawing.Size(119, 20)
        Me.ceBrojInvalidaPotrebih.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(17, 90)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl2.TabIndex = 33
        Me.LabelControl2.Text = "Na Svakih:"
        '
        'ceSvakih
        '
        Me.ceSvakih.EnterMoveNextControl = True
        Me.ceSvakih.Location = New System.Drawing.Point(162, 87)
        Me.ceSvakih.Name = "ceSvakih"
        Me.ceSvakih.Properties.Appearance.Options.UseTextOptions = True
        Me.ceSvakih.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceSvakih.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceSvakih.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceSvakih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceSvakih.Properties.DisplayFormat.FormatString = "n2"
        Me.ceSvakih.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSvakih.Properties.EditFormat.FormatString = "n2"
        Me.ceSvakih.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSvakih.Properties.Mask.EditMask = "n2"
        Me.ceSvakih.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceSvakih.Properties.MaxLength = 13
        Me.ceSvakih.Size = New System.Drawing.Size(119, 20)
        Me.ceSvakih.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(17, 64)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl1.TabIndex = 31
        Me.LabelControl1.Text = "Broj Zaposlenih:"
        '
        'ceBrojZaposlenih
        '
        Me.ceBrojZaposlenih.EnterMoveNextControl = True
        Me.ceBrojZaposlenih.Location = New System.Drawing.Point(162, 61)
        Me.ceBrojZaposlenih.Name = "ceBrojZaposlenih"
        Me.ceBrojZaposlenih.Properties.Appearance.Options.UseTextOptions = True
        Me.ceBrojZaposlenih.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ceBrojZaposlenih.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceBrojZaposlenih.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceBrojZaposlenih.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceBrojZaposlenih.Properties.DisplayFormat.FormatString = "n2"
        Me.ceBrojZaposlenih.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojZaposlenih.Properties.EditFormat.FormatString = "n2"
        Me.ceBrojZaposlenih.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceBrojZaposlenih.Properties.Mask.EditMask = "n2"
        Me.ceBrojZaposlenih.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceBrojZaposlenih.Properties.MaxLength = 13
        Me.ceBrojZaposlenih.Size = New System.Drawing.Size(119, 20)
        Me.ceBrojZaposlenih.TabIndex = 2
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 305)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Appearance.Options.UseTextOptions = True
        Me.btnPrenesi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrenesi.Location = New System.Drawing.Point(526, 305)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(96, 32)
        Me.btnPrenesi.TabIndex = 101
        Me.btnPrenesi.Text = "prenesi"
        '
        'RG
        '
        Me.RG.EditValue = CType(0S, Short)
        Me.RG.Location = New System.Drawing.Point(12, 12)
        Me.RG.Name = "RG"
        Me.RG.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RG.Properties.Appearance.Options.UseBackColor = True
        Me.RG.Properties.Columns = 2
        Me.RG.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "Preko prosječne plaće"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Preko bruto iznosa")})
        Me.RG.Size = New System.Drawing.Size(610, 28)
        Me.RG.TabIndex = 103
        '
        'GPBruto
        '
        Me.GPBruto.Controls.Add(Me.LabelControl10)
        Me.GPBruto.Controls.Add(Me.ce2IznosNakdnade)
        Me.GPBruto.Controls.Add(Me.LabelControl9)
        Me.GPBruto.Controls.Add(Me.ce2Stopa)
        Me.GPBruto.Controls.Add(Me.LabelControl8)
        Me.GPBruto.Controls.Add(Me.ce2BrutoIznos)
        Me.GPBruto.Enabled = False
        Me.GPBruto.Location = New System.Drawing.Point(320, 46)
        Me.GPBruto.Name = "GPBruto"
        Me.GPBruto.Size = New System.Drawing.Size(302, 250)
        Me.GPBruto.TabIndex = 0
        Me.GPBruto.Text = "Preko bruto iznosa"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(17, 93)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl10.TabIndex = 48
        Me.LabelControl10.Text = "Iznos Naknade KM:"
        '
        'ce2IznosNakdnade
        '
        Me.ce2IznosNakdnade.EnterMoveNextControl = True
        Me.ce2IznosNakdnade.Location = New System.Drawing.Point(162, 90)
        Me.ce2IznosNakdnade.Name = "ce2IznosNakdnade"
        Me.ce2IznosNakdnade.Properties.Appearance.Options.UseTextOptions = True
        Me.ce2IznosNakdnade.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ce2IznosNakdnade.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ce2IznosNakdnade.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ce2IznosNakdnade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ce2IznosNakdnade.Properties.DisplayFormat.FormatString = "n2"
        Me.ce2IznosNakdnade.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ce2IznosNakdnade.Properties.EditFormat.FormatString = "n2"
        Me.ce2IznosNakdnade.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ce2IznosNakdnade.Properties.Mask.EditMask = "n2"
        Me.ce2IznosNakdnade.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ce2IznosNakdnade.Properties.MaxLength = 13
        Me.ce2IznosNakdnade.Size = New System.Drawing.Size(119, 20)
        Me.ce2IznosNakdnade.TabIndex = 11
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(17, 67)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl9.TabIndex = 46
        Me.LabelControl9.Text = "Stopa %:"
        '
        'ce2Stopa
        '
        Me.ce2Stopa.EnterMoveNextControl = True
        Me.ce2Stopa.Location = New System.Drawing.Point(162, 64)
        Me.ce2Stopa.Name = "ce2Stopa"
        Me.ce2Stopa.Properties.Appearance.Options.UseTextOptions = True
        Me.ce2Stopa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ce2Stopa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ce2Stopa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ce2Stopa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ce2Stopa.Properties.DisplayFormat.FormatString = "n2"
        Me.ce2Stopa.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ce2Stopa.Properties.EditFormat.FormatString = "n2"
        Me.ce2Stopa.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ce2Stopa.Properties.Mask.EditMask = "n2"
        Me.ce2Stopa.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ce2Stopa.Properties.MaxLength = 13
        Me.ce2Stopa.Size = New System.Drawing.Size(119, 20)
        Me.ce2Stopa.TabIndex = 10
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(17, 41)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl8.TabIndex = 44
        Me.LabelControl8.Text = "Bruto Iznos:"
        '
        'ce2BrutoIznos
        '
        Me.ce2BrutoIznos.EnterMoveNextControl = True
        Me.ce2BrutoIznos.Location = New System.Drawing.Point(162, 38)
        Me.ce2BrutoIznos.Name = "ce2BrutoIznos"
        Me.ce2BrutoIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.ce2BrutoIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ce2BrutoIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ce2BrutoIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ce2BrutoIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ce2BrutoIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ce2BrutoIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ce2BrutoIznos.Properties.EditFormat.FormatString = "n2"
        Me.ce2BrutoIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ce2BrutoIznos.Properties.Mask.EditMask = "n2"
        Me.ce2BrutoIznos.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ce2BrutoIznos.Properties.MaxLength = 13
        Me.ce2BrutoIznos.Size = New System.Drawing.Size(119, 20)
        Me.ce2BrutoIznos.TabIndex = 9
        '
        'ObracunPlataInvalidi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(634, 349)
        Me.Controls.Add(Me.GPBruto)
        Me.Controls.Add(Me.RG)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.GPProsjecna)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ObracunPlataInvalidi"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Obračun Invalida (Kalkulator)"
        CType(Me.ceProjecna.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPProsjecna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPProsjecna.ResumeLayout(False)
        Me.GPProsjecna.PerformLayout()
        CType(Me.ceIznosNakdnade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceStopa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBrojInvalidaZaObracun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBrojInvalidaUFirmi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBrojInvalidaPotrebih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSvakih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBrojZaposlenih.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GPBruto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GPBruto.ResumeLayout(False)
        Me.GPBruto.PerformLayout()
        CType(Me.ce2IznosNakdnade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce2Stopa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ce2BrutoIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCijenaSa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceProjecna As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GPProsjecna As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceBrojZaposlenih As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSvakih As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceBrojInvalidaPotrebih As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceBrojInvalidaUFirmi As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznosNakdnade As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceStopa As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceBrojInvalidaZaObracun As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents RG As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GPBruto As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ce2IznosNakdnade As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ce2Stopa As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ce2BrutoIznos As DevExpress.XtraEditors.CalcEdit
End Class
