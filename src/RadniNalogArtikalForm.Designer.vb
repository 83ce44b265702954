<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadniNalogArtikalForm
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
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCijenaKostanja = New DevExpress.XtraEditors.LabelControl()
        Me.ceCijenaKostanja = New DevExpress.XtraEditors.CalcEdit()
        Me.ceMarzaA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMarza = New DevExpress.XtraEditors.LabelControl()
        Me.ceVPCA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVPC = New DevExpress.XtraEditors.LabelControl()
        Me.ceMPCA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMPC = New DevExpress.XtraEditors.LabelControl()
        Me.lblTarifa = New DevExpress.XtraEditors.LabelControl()
        Me.txtTarifa = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorez = New DevExpress.XtraEditors.TextEdit()
        Me.txtPorezPos = New DevExpress.XtraEditors.TextEdit()
        Me.ceKolicinaA = New DevExpress.XtraEditors.CalcEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.ceMarzaPosA = New DevExpress.XtraEditors.CalcEdit()
        Me.ceCijenaRada = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCijenaRada = New DevExpress.XtraEditors.LabelControl()
        Me.lblRok = New DevExpress.XtraEditors.LabelControl()
        Me.deRok = New DevExpress.XtraEditors.DateEdit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaKostanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarzaA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVPCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMPCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKolicinaA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceMarzaPosA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceCijenaRada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(151, 38)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 30
        Me.txtSifra.Size = New System.Drawing.Size(170, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(20, 41)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 0
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnSifra
        '
        Me.lbnSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifra.Appearance.Options.UseBackColor = True
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Appearance.Options.UseForeColor = True
        Me.lbnSifra.Appearance.Options.UseTextOptions = True
        Me.lbnSifra.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifra.Location = New System.Drawing.Point(3, 3)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(436, 21)
        Me.lbnSifra.TabIndex = 0
        Me.lbnSifra.Text = "lbnSifra"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(327, 275)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkazi.TabIndex = 21
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(218, 275)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimi.TabIndex = 20
        Me.btnSnimi.Text = "btnSnimi"
        '
        'lblCijenaKostanja
        '
        Me.lblCijenaKostanja.Location = New System.Drawing.Point(20, 93)
        Me.lblCijenaKostanja.Name = "lblCijenaKostanja"
        Me.lblCijenaKostanja.Size = New System.Drawing.Size(82, 13)
        Me.lblCijenaKostanja.TabIndex = 4
        Me.lblCijenaKostanja.Text = "lblCijenaKostanja"
        '
        'ceCijenaKostanja
        '
        Me.ceCijenaKostanja.Enabled = False
        Me.ceCijenaKostanja.EnterMoveNextControl = True
        Me.ceCijenaKostanja.Location = New System.Drawing.Point(151, 90)
        Me.ceCijenaKostanja.Name = "ceCijenaKostanja"
        Me.ceCijenaKostanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaKostanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaKostanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaKostanja.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaKostanja.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaKostanja.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaKostanja.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaKostanja.Properties.Mask.EditMask = "n2"
        Me.ceCijenaKostanja.Properties.Precision = 2
        Me.ceCijenaKostanja.Size = New System.Drawing.Size(170, 20)
        Me.ceCijenaKostanja.TabIndex = 5
        '
        'ceMarzaA
        '
        Me.ceMarzaA.EnterMoveNextControl = True
        Me.ceMarzaA.Location = New System.Drawing.Point(226, 116)
        Me.ceMarzaA.Name = "ceMarzaA"
        Me.ceMarzaA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarzaA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarzaA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarzaA.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaA.Properties.EditFormat.FormatString = "n2"
        Me.ceMarzaA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaA.Properties.MaskSettings.Set("mask", "n2")
        Me.ceMarzaA.Properties.Precision = 2
        Me.ceMarzaA.Size = New System.Drawing.Size(95, 20)
        Me.ceMarzaA.TabIndex = 8
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(20, 119)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(39, 13)
        Me.lblMarza.TabIndex = 6
        Me.lblMarza.Text = "lblMarza"
        '
        'ceVPCA
        '
        Me.ceVPCA.EnterMoveNextControl = True
        Me.ceVPCA.Location = New System.Drawing.Point(151, 142)
        Me.ceVPCA.Name = "ceVPCA"
        Me.ceVPCA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPCA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPCA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPCA.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPCA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCA.Properties.EditFormat.FormatString = "n2"
        Me.ceVPCA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCA.Properties.MaskSettings.Set("mask", "n2")
        Me.ceVPCA.Properties.Precision = 2
        Me.ceVPCA.Size = New System.Drawing.Size(170, 20)
        Me.ceVPCA.TabIndex = 10
        '
        'lblVPC
        '
        Me.lblVPC.Location = New System.Drawing.Point(20, 145)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(29, 13)
        Me.lblVPC.TabIndex = 9
        Me.lblVPC.Text = "lblVPC"
        '
        'ceMPCA
        '
        Me.ceMPCA.EnterMoveNextControl = True
        Me.ceMPCA.Location = New System.Drawing.Point(151, 194)
        Me.ceMPCA.Name = "ceMPCA"
        Me.ceMPCA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPCA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPCA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPCA.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPCA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCA.Properties.EditFormat.FormatString = "n2"
        Me.ceMPCA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCA.Properties.MaskSettings.Set("mask", "n2")
        Me.ceMPCA.Properties.Precision = 2
        Me.ceMPCA.Size = New System.Drawing.Size(170, 20)
        Me.ceMPCA.TabIndex = 16
        '
        'lblMPC
        '
        Me.lblMPC.Location = New System.Drawing.Point(20, 197)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Size = New System.Drawing.Size(31, 13)
        Me.lblMPC.TabIndex = 15
        Me.lblMPC.Text = "lblMPC"
        '
        'lblTarifa
        '
        Me.lblTarifa.Location = New System.Drawing.Point(20, 171)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(38, 13)
        Me.lblTarifa.TabIndex = 11
        Me.lblTarifa.Text = "lblTarifa"
        '
        'txtTarifa
        '
        Me.txtTarifa.Enabled = False
        Me.txtTarifa.Location = New System.Drawing.Point(151, 168)
        Me.txtTarifa.Name = "txtTarifa"
        Me.txtTarifa.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTarifa.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTarifa.Size = New System.Drawing.Size(40, 20)
        Me.txtTarifa.TabIndex = 12
        Me.txtTarifa.TabStop = False
        '
        'txtPorez
        '
        Me.txtPorez.Enabled = False
        Me.txtPorez.Location = New System.Drawing.Point(248, 168)
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Size = New System.Drawing.Size(73, 20)
        Me.txtPorez.TabIndex = 14
        Me.txtPorez.TabStop = False
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.Location = New System.Drawing.Point(197, 168)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Size = New System.Drawing.Size(45, 20)
        Me.txtPorezPos.TabIndex = 13
        Me.txtPorezPos.TabStop = False
        '
        'ceKolicinaA
        '
        Me.ceKolicinaA.EnterMoveNextControl = True
        Me.ceKolicinaA.Location = New System.Drawing.Point(151, 64)
        Me.ceKolicinaA.Name = "ceKolicinaA"
        Me.ceKolicinaA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicinaA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicinaA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicinaA.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicinaA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicinaA.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicinaA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicinaA.Properties.MaskSettings.Set("mask", "n2")
        Me.ceKolicinaA.Properties.Precision = 2
        Me.ceKolicinaA.Size = New System.Drawing.Size(170, 20)
        Me.ceKolicinaA.TabIndex = 3
        '
        'lblKolicina
        '
        Me.lblKolicina.Location = New System.Drawing.Point(20, 67)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 2
        Me.lblKolicina.Text = "lblKolicina"
        '
        'ceMarzaPosA
        '
        Me.ceMarzaPosA.EnterMoveNextControl = True
        Me.ceMarzaPosA.Location = New System.Drawing.Point(151, 116)
        Me.ceMarzaPosA.Name = "ceMarzaPosA"
        Me.ceMarzaPosA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarzaPosA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarzaPosA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarzaPosA.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaPosA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosA.Properties.EditFormat.FormatString = "n2"
        Me.ceMarzaPosA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosA.Properties.MaskSettings.Set("mask", "n2")
        Me.ceMarzaPosA.Properties.Precision = 2
        Me.ceMarzaPosA.Size = New System.Drawing.Size(69, 20)
        Me.ceMarzaPosA.TabIndex = 7
        '
        'ceCijenaRada
        '
        Me.ceCijenaRada.EnterMoveNextControl = True
        Me.ceCijenaRada.Location = New System.Drawing.Point(151, 220)
        Me.ceCijenaRada.Name = "ceCijenaRada"
        Me.ceCijenaRada.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceCijenaRada.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceCijenaRada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceCijenaRada.Properties.DisplayFormat.FormatString = "n2"
        Me.ceCijenaRada.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaRada.Properties.EditFormat.FormatString = "n2"
        Me.ceCijenaRada.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceCijenaRada.Properties.Mask.EditMask = "n2"
        Me.ceCijenaRada.Properties.Precision = 2
        Me.ceCijenaRada.Size = New System.Drawing.Size(170, 20)
        Me.ceCijenaRada.TabIndex = 18
        Me.ceCijenaRada.Visible = False
        '
        'lblCijenaRada
        '
        Me.lblCijenaRada.Location = New System.Drawing.Point(20, 223)
        Me.lblCijenaRada.Name = "lblCijenaRada"
        Me.lblCijenaRada.Size = New System.Drawing.Size(65, 13)
        Me.lblCijenaRada.TabIndex = 17
        Me.lblCijenaRada.Text = "lblCijenaRada"
        Me.lblCijenaRada.Visible = False
        '
        'lblRok
        '
        Me.lblRok.Location = New System.Drawing.Point(20, 250)
        Me.lblRok.Name = "lblRok"
        Me.lblRok.Size = New System.Drawing.Size(28, 13)
        Me.lblRok.TabIndex = 87
        Me.lblRok.Text = "lblRok"
        '
        'deRok
        '
        Me.deRok.EditValue = Nothing
        Me.deRok.EnterMoveNextControl = True
        Me.deRok.Location = New System.Drawing.Point(151, 246)
        Me.deRok.Name = "deRok"
        Me.deRok.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deRok.Properties.Appearance.Options.UseFont = True
        Me.deRok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRok.Properties.MaskSettings.Set("mask", "")
        Me.deRok.Properties.Mask.EditMask = ""
        Me.deRok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deRok.Properties.NullDate = New Date(1939, 7, 7, 9, 29, 39, 0)
        Me.deRok.Size = New System.Drawing.Size(170, 20)
        Me.deRok.TabIndex = 19
        '
        'RadniNalogArtikalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(442, 319)
        Me.Controls.Add(Me.lblRok)
        Me.Controls.Add(Me.deRok)
        Me.Controls.Add(Me.ceCijenaRada)
        Me.Controls.Add(Me.lblCijenaRada)
        Me.Controls.Add(Me.ceMarzaPosA)
        Me.Controls.Add(Me.ceKolicinaA)
        Me.Controls.Add(Me.lblKolicina)
        Me.Controls.Add(Me.txtTarifa)
        Me.Controls.Add(Me.txtPorez)
        Me.Controls.Add(Me.txtPorezPos)
        Me.Controls.Add(Me.lblTarifa)
        Me.Controls.Add(Me.ceMPCA)
        Me.Controls.Add(Me.lblMPC)
        Me.Controls.Add(Me.ceVPCA)
        Me.Controls.Add(Me.lblVPC)
        Me.Controls.Add(Me.ceMarzaA)
        Me.Controls.Add(Me.lblMarza)
        Me.Controls.Add(Me.ceCijenaKostanja)
        Me.Controls.Add(Me.lblCijenaKostanja)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.lbnSifra)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lblSifra)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RadniNalogArtikalForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RadniNalogArtikalForm"
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaKostanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarzaA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVPCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMPCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTarifa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorezPos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKolicinaA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceMarzaPosA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceCijenaRada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCijenaKostanja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijenaKostanja As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMarzaA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMarza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceVPCA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVPC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMPCA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMPC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTarifa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTarifa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPorez As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPorezPos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceKolicinaA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKolicina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMarzaPosA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceCijenaRada As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCijenaRada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deRok As DevExpress.XtraEditors.DateEdit
End Class
