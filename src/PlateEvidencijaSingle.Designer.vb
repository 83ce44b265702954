<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateEvidencijaSingle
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
        Me.GC = New DevExpress.XtraEditors.GroupControl()
        Me.lblKolona = New DevExpress.XtraEditors.LabelControl()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.cboKolona = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboRadnik = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.txtNapomena = New DevExpress.XtraEditors.TextEdit()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.lblSati = New DevExpress.XtraEditors.LabelControl()
        Me.ceSati = New DevExpress.XtraEditors.CalcEdit()
        Me.lblVrstaRada = New DevExpress.XtraEditors.LabelControl()
        Me.cboVrstaRada = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboDio = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblRadnik = New DevExpress.XtraEditors.LabelControl()
        Me.cboGodina = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblGodina = New DevExpress.XtraEditors.LabelControl()
        Me.lblDio = New DevExpress.XtraEditors.LabelControl()
        Me.lblMjesec = New DevExpress.XtraEditors.LabelControl()
        Me.cboMjesec = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkVerificirano = New DevExpress.XtraEditors.CheckEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.rgVrsta = New DevExpress.XtraEditors.RadioGroup()
        Me.chkPrikaziSve = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC.SuspendLayout()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKolona.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRadnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSati.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboVrstaRada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVerificirano.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrikaziSve.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GC
        '
        Me.GC.Controls.Add(Me.chkPrikaziSve)
        Me.GC.Controls.Add(Me.lblKolona)
        Me.GC.Controls.Add(Me.txtOpis)
        Me.GC.Controls.Add(Me.cboKolona)
        Me.GC.Controls.Add(Me.cboRadnik)
        Me.GC.Controls.Add(Me.lblNapomena)
        Me.GC.Controls.Add(Me.txtNapomena)
        Me.GC.Controls.Add(Me.deDatum)
        Me.GC.Controls.Add(Me.lblDatum)
        Me.GC.Controls.Add(Me.lblSati)
        Me.GC.Controls.Add(Me.ceSati)
        Me.GC.Controls.Add(Me.lblVrstaRada)
        Me.GC.Controls.Add(Me.cboVrstaRada)
        Me.GC.Controls.Add(Me.cboDio)
        Me.GC.Controls.Add(Me.lblRadnik)
        Me.GC.Controls.Add(Me.cboGodina)
        Me.GC.Controls.Add(Me.lblGodina)
        Me.GC.Controls.Add(Me.lblDio)
        Me.GC.Controls.Add(Me.lblMjesec)
        Me.GC.Controls.Add(Me.cboMjesec)
        Me.GC.Location = New System.Drawing.Point(12, 12)
        Me.GC.Name = "GC"
        Me.GC.Size = New System.Drawing.Size(560, 277)
        Me.GC.TabIndex = 0
        '
        'lblKolona
        '
        Me.lblKolona.Location = New System.Drawing.Point(63, 246)
        Me.lblKolona.Name = "lblKolona"
        Me.lblKolona.Size = New System.Drawing.Size(42, 13)
        Me.lblKolona.TabIndex = 35
        Me.lblKolona.Text = "lblKolona"
        '
        'txtOpis
        '
        Me.txtOpis.EnterMoveNextControl = True
        Me.txtOpis.Location = New System.Drawing.Point(331, 243)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOpis.Properties.MaxLength = 50
        Me.txtOpis.Size = New System.Drawing.Size(180, 20)
        Me.txtOpis.TabIndex = 10
        '
        'cboKolona
        '
        Me.cboKolona.EditValue = ""
        Me.cboKolona.EnterMoveNextControl = True
        Me.cboKolona.Location = New System.Drawing.Point(205, 243)
        Me.cboKolona.Name = "cboKolona"
        Me.cboKolona.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboKolona.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboKolona.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboKolona.Properties.DropDownRows = 14
        Me.cboKolona.Properties.MaxLength = 4
        Me.cboKolona.Properties.NullText = ""
        Me.cboKolona.Properties.ShowFooter = False
        Me.cboKolona.Properties.ShowHeader = False
        Me.cboKolona.Size = New System.Drawing.Size(120, 20)
        Me.cboKolona.TabIndex = 9
        '
        'cboRadnik
        '
        Me.cboRadnik.EditValue = ""
        Me.cboRadnik.EnterMoveNextControl = True
        Me.cboRadnik.Location = New System.Drawing.Point(205, 113)
        Me.cboRadnik.Name = "cboRadnik"
        Me.cboRadnik.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboRadnik.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboRadnik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRadnik.Properties.DropDownRows = 20
        Me.cboRadnik.Properties.MaxLength = 4
        Me.cboRadnik.Properties.NullText = ""
        Me.cboRadnik.Properties.ShowFooter = False
        Me.cboRadnik.Properties.ShowHeader = False
        Me.cboRadnik.Size = New System.Drawing.Size(306, 20)
        Me.cboRadnik.TabIndex = 4
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblNapomena.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(63, 220)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 32
        Me.lblNapomena.Text = "lblNapomena"
        '
        'txtNapomena
        '
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(205, 217)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 500
        Me.txtNapomena.Size = New System.Drawing.Size(306, 20)
        Me.txtNapomena.TabIndex = 8
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(205, 191)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 45, 6, 0)
        Me.deDatum.Size = New System.Drawing.Size(120, 20)
        Me.deDatum.TabIndex = 7
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(63, 194)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 30
        Me.lblDatum.Text = "lblDatum"
        '
        'lblSati
        '
        Me.lblSati.Location = New System.Drawing.Point(63, 168)
        Me.lblSati.Name = "lblSati"
        Me.lblSati.Size = New System.Drawing.Size(28, 13)
        Me.lblSati.TabIndex = 28
        Me.lblSati.Text = "lblSati"
        '
        'ceSati
        '
        Me.ceSati.EnterMoveNextControl = True
        Me.ceSati.Location = New System.Drawing.Point(205, 165)
        Me.ceSati.Name = "ceSati"
        Me.ceSati.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceSati.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceSati.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceSati.Properties.DisplayFormat.FormatString = "n2"
        Me.ceSati.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSati.Properties.EditFormat.FormatString = "n2"
        Me.ceSati.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceSati.Properties.Mask.EditMask = "n2"
        Me.ceSati.Properties.Precision = 2
        Me.ceSati.Size = New System.Drawing.Size(120, 20)
        Me.ceSati.TabIndex = 6
        '
        'lblVrstaRada
        '
        Me.lblVrstaRada.Location = New System.Drawing.Point(63, 142)
        Me.lblVrstaRada.Name = "lblVrstaRada"
        Me.lblVrstaRada.Size = New System.Drawing.Size(60, 13)
        Me.lblVrstaRada.TabIndex = 26
        Me.lblVrstaRada.Text = "lblVrstaRada"
        '
        'cboVrstaRada
        '
        Me.cboVrstaRada.EditValue = ""
        Me.cboVrstaRada.EnterMoveNextControl = True
        Me.cboVrstaRada.Location = New System.Drawing.Point(205, 139)
        Me.cboVrstaRada.Name = "cboVrstaRada"
        Me.cboVrstaRada.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboVrstaRada.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboVrstaRada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaRada.Properties.DropDownRows = 12
        Me.cboVrstaRada.Properties.MaxLength = 4
        Me.cboVrstaRada.Properties.NullText = ""
        Me.cboVrstaRada.Properties.ShowFooter = False
        Me.cboVrstaRada.Properties.ShowHeader = False
        Me.cboVrstaRada.Size = New System.Drawing.Size(306, 20)
        Me.cboVrstaRada.TabIndex = 5
        '
        'cboDio
        '
        Me.cboDio.EditValue = ""
        Me.cboDio.EnterMoveNextControl = True
        Me.cboDio.Location = New System.Drawing.Point(205, 87)
        Me.cboDio.Name = "cboDio"
        Me.cboDio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboDio.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboDio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDio.Properties.DropDownRows = 12
        Me.cboDio.Properties.MaxLength = 4
        Me.cboDio.Properties.NullText = ""
        Me.cboDio.Properties.ShowFooter = False
        Me.cboDio.Properties.ShowHeader = False
        Me.cboDio.Size = New System.Drawing.Size(120, 20)
        Me.cboDio.TabIndex = 3
        '
        'lblRadnik
        '
        Me.lblRadnik.Location = New System.Drawing.Point(63, 116)
        Me.lblRadnik.Name = "lblRadnik"
        Me.lblRadnik.Size = New System.Drawing.Size(42, 13)
        Me.lblRadnik.TabIndex = 21
        Me.lblRadnik.Text = "lblRadnik"
        '
        'cboGodina
        '
        Me.cboGodina.EditValue = ""
        Me.cboGodina.EnterMoveNextControl = True
        Me.cboGodina.Location = New System.Drawing.Point(205, 35)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboGodina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 12
        Me.cboGodina.Properties.MaxLength = 4
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(120, 20)
        Me.cboGodina.TabIndex = 1
        '
        'lblGodina
        '
        Me.lblGodina.Location = New System.Drawing.Point(63, 38)
        Me.lblGodina.Name = "lblGodina"
        Me.lblGodina.Size = New System.Drawing.Size(43, 13)
        Me.lblGodina.TabIndex = 7
        Me.lblGodina.Text = "lblGodina"
        '
        'lblDio
        '
        Me.lblDio.Location = New System.Drawing.Point(63, 90)
        Me.lblDio.Name = "lblDio"
        Me.lblDio.Size = New System.Drawing.Size(25, 13)
        Me.lblDio.TabIndex = 11
        Me.lblDio.Text = "lblDio"
        '
        'lblMjesec
        '
        Me.lblMjesec.Location = New System.Drawing.Point(63, 64)
        Me.lblMjesec.Name = "lblMjesec"
        Me.lblMjesec.Size = New System.Drawing.Size(43, 13)
        Me.lblMjesec.TabIndex = 9
        Me.lblMjesec.Text = "lblMjesec"
        '
        'cboMjesec
        '
        Me.cboMjesec.EditValue = ""
        Me.cboMjesec.EnterMoveNextControl = True
        Me.cboMjesec.Location = New System.Drawing.Point(205, 61)
        Me.cboMjesec.Name = "cboMjesec"
        Me.cboMjesec.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboMjesec.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboMjesec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMjesec.Properties.DropDownRows = 12
        Me.cboMjesec.Properties.MaxLength = 4
        Me.cboMjesec.Properties.NullText = ""
        Me.cboMjesec.Properties.ShowFooter = False
        Me.cboMjesec.Properties.ShowHeader = False
        Me.cboMjesec.Size = New System.Drawing.Size(120, 20)
        Me.cboMjesec.TabIndex = 2
        '
        'chkVerificirano
        '
        Me.chkVerificirano.EnterMoveNextControl = True
        Me.chkVerificirano.Location = New System.Drawing.Point(12, 329)
        Me.chkVerificirano.Name = "chkVerificirano"
        Me.chkVerificirano.Properties.Caption = "chkVerificirano"
        Me.chkVerificirano.Size = New System.Drawing.Size(109, 19)
        Me.chkVerificirano.TabIndex = 21
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 354)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "tbnIzlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(476, 354)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "btnSnimi"
        '
        'rgVrsta
        '
        Me.rgVrsta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgVrsta.EditValue = CType(0S, Short)
        Me.rgVrsta.EnterMoveNextControl = True
        Me.rgVrsta.Location = New System.Drawing.Point(12, 295)
        Me.rgVrsta.Name = "rgVrsta"
        Me.rgVrsta.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrsta.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrsta.Properties.Columns = 3
        Me.rgVrsta.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "Tekući zaposleni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Svi Zaposleni (Svi dani)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Svi Zaposleni (Tekući dan)")})
        Me.rgVrsta.Size = New System.Drawing.Size(560, 33)
        Me.rgVrsta.TabIndex = 103
        '
        'chkPrikaziSve
        '
        Me.chkPrikaziSve.EnterMoveNextControl = True
        Me.chkPrikaziSve.Location = New System.Drawing.Point(433, 88)
        Me.chkPrikaziSve.Name = "chkPrikaziSve"
        Me.chkPrikaziSve.Properties.Caption = "Prikaži sve"
        Me.chkPrikaziSve.Size = New System.Drawing.Size(78, 19)
        Me.chkPrikaziSve.TabIndex = 36
        '
        'PlateEvidencijaSingle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(584, 398)
        Me.Controls.Add(Me.rgVrsta)
        Me.Controls.Add(Me.chkVerificirano)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "PlateEvidencijaSingle"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateEvidencijaSingle"
        CType(Me.GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC.ResumeLayout(False)
        Me.GC.PerformLayout()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKolona.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRadnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSati.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboVrstaRada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGodina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMjesec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVerificirano.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrsta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrikaziSve.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GC As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMjesec As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVrstaRada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrstaRada As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboDio As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblRadnik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSati As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSati As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkVerificirano As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboRadnik As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKolona As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboKolona As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents rgVrsta As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkPrikaziSve As DevExpress.XtraEditors.CheckEdit
End Class
