<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SVNaloziSta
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
        Me.GB = New DevExpress.XtraEditors.GroupControl()
        Me.ceKolicina = New DevExpress.XtraEditors.CalcEdit()
        Me.lblIzdatnica = New DevExpress.XtraEditors.LabelControl()
        Me.ceIzdatnica = New DevExpress.XtraEditors.CalcEdit()
        Me.LookUpVrstaServisa = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblVrstaServisa = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatumJamstva = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumJamstva = New DevExpress.XtraEditors.DateEdit()
        Me.lblSerBr2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSerBr = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerBr2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtSerBr = New DevExpress.XtraEditors.TextEdit()
        Me.lblKolicina = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblStanje = New DevExpress.XtraEditors.LabelControl()
        Me.txtStanje = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB.SuspendLayout()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIzdatnica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpVrstaServisa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumJamstva.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumJamstva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GB
        '
        Me.GB.Controls.Add(Me.txtStanje)
        Me.GB.Controls.Add(Me.lblStanje)
        Me.GB.Controls.Add(Me.ceKolicina)
        Me.GB.Controls.Add(Me.lblIzdatnica)
        Me.GB.Controls.Add(Me.ceIzdatnica)
        Me.GB.Controls.Add(Me.LookUpVrstaServisa)
        Me.GB.Controls.Add(Me.lblVrstaServisa)
        Me.GB.Controls.Add(Me.lblDatumJamstva)
        Me.GB.Controls.Add(Me.deDatumJamstva)
        Me.GB.Controls.Add(Me.lblSerBr2)
        Me.GB.Controls.Add(Me.lblSerBr)
        Me.GB.Controls.Add(Me.txtSerBr2)
        Me.GB.Controls.Add(Me.txtSerBr)
        Me.GB.Controls.Add(Me.lblKolicina)
        Me.GB.Controls.Add(Me.txtSifra)
        Me.GB.Controls.Add(Me.lblSifra)
        Me.GB.Location = New System.Drawing.Point(12, 12)
        Me.GB.Name = "GB"
        Me.GB.Size = New System.Drawing.Size(520, 354)
        Me.GB.TabIndex = 0
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(214, 105)
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKolicina.Properties.Appearance.Options.UseFont = True
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceKolicina.Properties.Precision = 2
        Me.ceKolicina.Size = New System.Drawing.Size(159, 20)
        Me.ceKolicina.TabIndex = 2
        '
        'lblIzdatnica
        '
        Me.lblIzdatnica.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIzdatnica.Location = New System.Drawing.Point(97, 212)
        Me.lblIzdatnica.Name = "lblIzdatnica"
        Me.lblIzdatnica.Size = New System.Drawing.Size(54, 13)
        Me.lblIzdatnica.TabIndex = 17
        Me.lblIzdatnica.Text = "lblIzdatnica"
        '
        'ceIzdatnica
        '
        Me.ceIzdatnica.EnterMoveNextControl = True
        Me.ceIzdatnica.Location = New System.Drawing.Point(214, 209)
        Me.ceIzdatnica.Name = "ceIzdatnica"
        Me.ceIzdatnica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIzdatnica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIzdatnica.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIzdatnica.Properties.DisplayFormat.FormatString = "n0"
        Me.ceIzdatnica.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzdatnica.Properties.EditFormat.FormatString = "n0"
        Me.ceIzdatnica.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIzdatnica.Properties.Mask.EditMask = "n0"
        Me.ceIzdatnica.Properties.Precision = 0
        Me.ceIzdatnica.Size = New System.Drawing.Size(159, 20)
        Me.ceIzdatnica.TabIndex = 6
        '
        'LookUpVrstaServisa
        '
        Me.LookUpVrstaServisa.EnterMoveNextControl = True
        Me.LookUpVrstaServisa.Location = New System.Drawing.Point(214, 183)
        Me.LookUpVrstaServisa.Name = "LookUpVrstaServisa"
        Me.LookUpVrstaServisa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpVrstaServisa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpVrstaServisa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpVrstaServisa.Properties.DropDownRows = 4
        Me.LookUpVrstaServisa.Properties.NullText = ""
        Me.LookUpVrstaServisa.Properties.ShowFooter = False
        Me.LookUpVrstaServisa.Properties.ShowHeader = False
        Me.LookUpVrstaServisa.Size = New System.Drawing.Size(159, 20)
        Me.LookUpVrstaServisa.TabIndex = 5
        '
        'lblVrstaServisa
        '
        Me.lblVrstaServisa.Location = New System.Drawing.Point(97, 186)
        Me.lblVrstaServisa.Name = "lblVrstaServisa"
        Me.lblVrstaServisa.Size = New System.Drawing.Size(70, 13)
        Me.lblVrstaServisa.TabIndex = 15
        Me.lblVrstaServisa.Text = "lblVrstaServisa"
        '
        'lblDatumJamstva
        '
        Me.lblDatumJamstva.Location = New System.Drawing.Point(97, 238)
        Me.lblDatumJamstva.Name = "lblDatumJamstva"
        Me.lblDatumJamstva.Size = New System.Drawing.Size(81, 13)
        Me.lblDatumJamstva.TabIndex = 13
        Me.lblDatumJamstva.Text = "lblDatumJamstva"
        '
        'deDatumJamstva
        '
        Me.deDatumJamstva.EditValue = Nothing
        Me.deDatumJamstva.EnterMoveNextControl = True
        Me.deDatumJamstva.Location = New System.Drawing.Point(214, 235)
        Me.deDatumJamstva.Name = "deDatumJamstva"
        Me.deDatumJamstva.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumJamstva.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumJamstva.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumJamstva.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumJamstva.Properties.Mask.EditMask = ""
        Me.deDatumJamstva.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumJamstva.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumJamstva.Properties.NullDate = New Date(1939, 7, 7, 17, 8, 50, 0)
        Me.deDatumJamstva.Size = New System.Drawing.Size(159, 20)
        Me.deDatumJamstva.TabIndex = 7
        '
        'lblSerBr2
        '
        Me.lblSerBr2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSerBr2.Location = New System.Drawing.Point(97, 160)
        Me.lblSerBr2.Name = "lblSerBr2"
        Me.lblSerBr2.Size = New System.Drawing.Size(42, 13)
        Me.lblSerBr2.TabIndex = 11
        Me.lblSerBr2.Text = "lblSerBr2"
        '
        'lblSerBr
        '
        Me.lblSerBr.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSerBr.Location = New System.Drawing.Point(97, 134)
        Me.lblSerBr.Name = "lblSerBr"
        Me.lblSerBr.Size = New System.Drawing.Size(36, 13)
        Me.lblSerBr.TabIndex = 10
        Me.lblSerBr.Text = "lblSerBr"
        '
        'txtSerBr2
        '
        Me.txtSerBr2.EnterMoveNextControl = True
        Me.txtSerBr2.Location = New System.Drawing.Point(214, 157)
        Me.txtSerBr2.Name = "txtSerBr2"
        Me.txtSerBr2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBr2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBr2.Properties.MaxLength = 13
        Me.txtSerBr2.Size = New System.Drawing.Size(159, 20)
        Me.txtSerBr2.TabIndex = 4
        '
        'txtSerBr
        '
        Me.txtSerBr.EnterMoveNextControl = True
        Me.txtSerBr.Location = New System.Drawing.Point(214, 131)
        Me.txtSerBr.Name = "txtSerBr"
        Me.txtSerBr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBr.Properties.MaxLength = 13
        Me.txtSerBr.Size = New System.Drawing.Size(159, 20)
        Me.txtSerBr.TabIndex = 3
        '
        'lblKolicina
        '
        Me.lblKolicina.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKolicina.Location = New System.Drawing.Point(97, 108)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(45, 13)
        Me.lblKolicina.TabIndex = 6
        Me.lblKolicina.Text = "lblKolicina"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(214, 79)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(159, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblSifra.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblSifra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSifra.Location = New System.Drawing.Point(97, 82)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 4
        Me.lblSifra.Text = "lblSifra"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 378)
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
        Me.btnSnimi.Location = New System.Drawing.Point(436, 378)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "btnSnimi"
        '
        'lblStanje
        '
        Me.lblStanje.Location = New System.Drawing.Point(97, 263)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Size = New System.Drawing.Size(41, 13)
        Me.lblStanje.TabIndex = 103
        Me.lblStanje.Text = "lblStanje"
        '
        'txtStanje
        '
        Me.txtStanje.Enabled = False
        Me.txtStanje.EnterMoveNextControl = True
        Me.txtStanje.Location = New System.Drawing.Point(214, 260)
        Me.txtStanje.Name = "txtStanje"
        Me.txtStanje.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtStanje.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtStanje.Properties.MaxLength = 13
        Me.txtStanje.Size = New System.Drawing.Size(159, 20)
        Me.txtStanje.TabIndex = 104
        '
        'SVNaloziSta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(544, 422)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SVNaloziSta"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SVNaloziSta"
        CType(Me.GB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB.ResumeLayout(False)
        Me.GB.PerformLayout()
        CType(Me.ceKolicina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIzdatnica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpVrstaServisa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumJamstva.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumJamstva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblKolicina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerBr2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSerBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerBr2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIzdatnica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIzdatnica As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LookUpVrstaServisa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVrstaServisa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatumJamstva As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumJamstva As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ceKolicina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblStanje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStanje As DevExpress.XtraEditors.TextEdit
End Class
