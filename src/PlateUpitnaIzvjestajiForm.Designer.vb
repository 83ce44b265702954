<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PlateUpitnaIzvjestajiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ceObustavkeSinteticki = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpMIObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkNaslovnica = New DevExpress.XtraEditors.CheckEdit()
        Me.Grupa = New DevExpress.XtraEditors.RadioGroup()
        Me.LookUpObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkZbirno = New DevExpress.XtraEditors.CheckEdit()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ceObustavkeSinteticki.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpMIObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNaslovnica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grupa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZbirno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ceObustavkeSinteticki)
        Me.GroupControl1.Controls.Add(Me.LookUpMIObrJed)
        Me.GroupControl1.Controls.Add(Me.chkNaslovnica)
        Me.GroupControl1.Controls.Add(Me.Grupa)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(371, 323)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.TabStop = True
        Me.GroupControl1.Text = "GroupControl1"
        '
        'ceObustavkeSinteticki
        '
        Me.ceObustavkeSinteticki.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ceObustavkeSinteticki.Location = New System.Drawing.Point(180, 277)
        Me.ceObustavkeSinteticki.Name = "ceObustavkeSinteticki"
        Me.ceObustavkeSinteticki.Properties.Caption = "ceObustaveSinatetick"
        Me.ceObustavkeSinteticki.Size = New System.Drawing.Size(143, 19)
        Me.ceObustavkeSinteticki.TabIndex = 6
        '
        'LookUpMIObrJed
        '
        Me.LookUpMIObrJed.EnterMoveNextControl = True
        Me.LookUpMIObrJed.Location = New System.Drawing.Point(257, 122)
        Me.LookUpMIObrJed.Name = "LookUpMIObrJed"
        Me.LookUpMIObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpMIObrJed.Properties.DropDownRows = 3
        Me.LookUpMIObrJed.Properties.ImmediatePopup = True
        Me.LookUpMIObrJed.Properties.NullText = ""
        Me.LookUpMIObrJed.Properties.ShowFooter = False
        Me.LookUpMIObrJed.Properties.ShowHeader = False
        Me.LookUpMIObrJed.Size = New System.Drawing.Size(87, 20)
        Me.LookUpMIObrJed.TabIndex = 5
        '
        'chkNaslovnica
        '
        Me.chkNaslovnica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkNaslovnica.Location = New System.Drawing.Point(180, 47)
        Me.chkNaslovnica.Name = "chkNaslovnica"
        Me.chkNaslovnica.Properties.Caption = "chkNaslovnica"
        Me.chkNaslovnica.Size = New System.Drawing.Size(143, 19)
        Me.chkNaslovnica.TabIndex = 4
        '
        'Grupa
        '
        Me.Grupa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grupa.EditValue = CType(0, Byte)
        Me.Grupa.EnterMoveNextControl = True
        Me.Grupa.Location = New System.Drawing.Point(16, 24)
        Me.Grupa.Name = "Grupa"
        Me.Grupa.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Grupa.Properties.Appearance.Options.UseBackColor = True
        Me.Grupa.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Grupa.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "spec"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "mip 1023"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "zbirni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "pojedinacni"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "pojedinacni na emaiL"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Byte), "mjesto isplate nalog"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Byte), "pregled doprinosa zbr"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(11, Byte), "pregledDoprinosa pojed"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Byte), "spec rs fbih"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Byte), "spec poduzetnika"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(9, Byte), "spec 1002 rs"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(10, Byte), "dodaci"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(12, Byte), "rad1"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(13, Byte), "obust"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(14, Byte), "2002A")})
        Me.Grupa.Size = New System.Drawing.Size(340, 294)
        Me.Grupa.TabIndex = 0
        '
        'LookUpObrJed
        '
        Me.LookUpObrJed.EnterMoveNextControl = True
        Me.LookUpObrJed.Location = New System.Drawing.Point(120, 363)
        Me.LookUpObrJed.Name = "LookUpObrJed"
        Me.LookUpObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpObrJed.Properties.DropDownRows = 10
        Me.LookUpObrJed.Properties.ImmediatePopup = True
        Me.LookUpObrJed.Properties.NullText = ""
        Me.LookUpObrJed.Properties.ShowFooter = False
        Me.LookUpObrJed.Properties.ShowHeader = False
        Me.LookUpObrJed.Size = New System.Drawing.Size(161, 20)
        Me.LookUpObrJed.TabIndex = 1
        '
        'chkZbirno
        '
        Me.chkZbirno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkZbirno.Location = New System.Drawing.Point(118, 341)
        Me.chkZbirno.Name = "chkZbirno"
        Me.chkZbirno.Properties.Caption = "ukupno Za mjeseC"
        Me.chkZbirno.Size = New System.Drawing.Size(143, 19)
        Me.chkZbirno.TabIndex = 3
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.Appearance.Options.UseTextOptions = True
        Me.btnOtkazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(12, 366)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 2
        Me.btnOtkazi.Text = "Otkazi"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(287, 366)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 1
        Me.btnPrintaj.Text = "Printaj"
        '
        'PlateUpitnaIzvjestajiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(395, 410)
        Me.Controls.Add(Me.LookUpObrJed)
        Me.Controls.Add(Me.chkZbirno)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PlateUpitnaIzvjestajiForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PlateUpitnaIzvjestajiForm"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ceObustavkeSinteticki.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpMIObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNaslovnica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grupa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZbirno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Grupa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkZbirno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LookUpObrJed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkNaslovnica As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LookUpMIObrJed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ceObustavkeSinteticki As DevExpress.XtraEditors.CheckEdit
End Class
