<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FaktureSCHForm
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
        Me.rgPonavljanje = New DevExpress.XtraEditors.RadioGroup()
        Me.DnevnoPonavljanje = New DevExpress.XtraScheduler.UI.DailyRecurrenceControl()
        Me.SedmicnoPonavljanje = New DevExpress.XtraScheduler.UI.WeeklyRecurrenceControl()
        Me.MjesecnoPonavljanje = New DevExpress.XtraScheduler.UI.MonthlyRecurrenceControl()
        Me.GCPonavljanje = New DevExpress.XtraEditors.GroupControl()
        Me.GCScheduler = New DevExpress.XtraEditors.GroupControl()
        Me.ceOmogucen = New DevExpress.XtraEditors.CheckEdit()
        Me.deKrajnjiDatum = New DevExpress.XtraEditors.DateEdit()
        Me.ceBezKrajnjegDatuma = New DevExpress.XtraEditors.CheckEdit()
        Me.ceKrajnjiDatum = New DevExpress.XtraEditors.CheckEdit()
        Me.deDatumOd = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatumOd = New DevExpress.XtraEditors.LabelControl()
        Me.vrijemeIzvrsavanja = New DevExpress.XtraEditors.TimeEdit()
        Me.lblVrijeme = New DevExpress.XtraEditors.LabelControl()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.rgPonavljanje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPonavljanje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCPonavljanje.SuspendLayout()
        CType(Me.GCScheduler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GCScheduler.SuspendLayout()
        CType(Me.ceOmogucen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deKrajnjiDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceBezKrajnjegDatuma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vrijemeIzvrsavanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rgPonavljanje
        '
        Me.rgPonavljanje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgPonavljanje.Location = New System.Drawing.Point(2, 22)
        Me.rgPonavljanje.Name = "rgPonavljanje"
        Me.rgPonavljanje.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgPonavljanje.Properties.Appearance.Options.UseBackColor = True
        Me.rgPonavljanje.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgPonavljanje.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "dnevn"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "sedmic"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "mjes")})
        Me.rgPonavljanje.Size = New System.Drawing.Size(119, 86)
        Me.rgPonavljanje.TabIndex = 0
        '
        'DnevnoPonavljanje
        '
        Me.DnevnoPonavljanje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DnevnoPonavljanje.Appearance.Options.UseBackColor = True
        Me.DnevnoPonavljanje.Location = New System.Drawing.Point(151, 24)
        Me.DnevnoPonavljanje.Name = "DnevnoPonavljanje"
        Me.DnevnoPonavljanje.Size = New System.Drawing.Size(523, 96)
        Me.DnevnoPonavljanje.TabIndex = 1
        '
        'SedmicnoPonavljanje
        '
        Me.SedmicnoPonavljanje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SedmicnoPonavljanje.Appearance.Options.UseBackColor = True
        Me.SedmicnoPonavljanje.Location = New System.Drawing.Point(151, 12)
        Me.SedmicnoPonavljanje.Name = "SedmicnoPonavljanje"
        Me.SedmicnoPonavljanje.Size = New System.Drawing.Size(523, 96)
        Me.SedmicnoPonavljanje.TabIndex = 2
        '
        'MjesecnoPonavljanje
        '
        Me.MjesecnoPonavljanje.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MjesecnoPonavljanje.Appearance.Options.UseBackColor = True
        Me.MjesecnoPonavljanje.Location = New System.Drawing.Point(151, 26)
        Me.MjesecnoPonavljanje.Name = "MjesecnoPonavljanje"
        Me.MjesecnoPonavljanje.Size = New System.Drawing.Size(523, 96)
        Me.MjesecnoPonavljanje.TabIndex = 4
        '
        'GCPonavljanje
        '
        Me.GCPonavljanje.Controls.Add(Me.rgPonavljanje)
        Me.GCPonavljanje.Location = New System.Drawing.Point(12, 12)
        Me.GCPonavljanje.Name = "GCPonavljanje"
        Me.GCPonavljanje.Size = New System.Drawing.Size(123, 110)
        Me.GCPonavljanje.TabIndex = 5
        Me.GCPonavljanje.Text = "GroupControl1"
        '
        'GCScheduler
        '
        Me.GCScheduler.Controls.Add(Me.ceOmogucen)
        Me.GCScheduler.Controls.Add(Me.deKrajnjiDatum)
        Me.GCScheduler.Controls.Add(Me.ceBezKrajnjegDatuma)
        Me.GCScheduler.Controls.Add(Me.ceKrajnjiDatum)
        Me.GCScheduler.Controls.Add(Me.deDatumOd)
        Me.GCScheduler.Controls.Add(Me.lblDatumOd)
        Me.GCScheduler.Controls.Add(Me.vrijemeIzvrsavanja)
        Me.GCScheduler.Controls.Add(Me.lblVrijeme)
        Me.GCScheduler.Location = New System.Drawing.Point(12, 139)
        Me.GCScheduler.Name = "GCScheduler"
        Me.GCScheduler.Size = New System.Drawing.Size(662, 143)
        Me.GCScheduler.TabIndex = 6
        Me.GCScheduler.Text = "GroupControl1"
        '
        'ceOmogucen
        '
        Me.ceOmogucen.EditValue = True
        Me.ceOmogucen.Location = New System.Drawing.Point(121, 119)
        Me.ceOmogucen.Name = "ceOmogucen"
        Me.ceOmogucen.Properties.Caption = "ceOmogucen"
        Me.ceOmogucen.Size = New System.Drawing.Size(157, 19)
        Me.ceOmogucen.TabIndex = 7
        '
        'deKrajnjiDatum
        '
        Me.deKrajnjiDatum.EditValue = Nothing
        Me.deKrajnjiDatum.Location = New System.Drawing.Point(490, 84)
        Me.deKrajnjiDatum.Name = "deKrajnjiDatum"
        Me.deKrajnjiDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deKrajnjiDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deKrajnjiDatum.Size = New System.Drawing.Size(116, 20)
        Me.deKrajnjiDatum.TabIndex = 6
        '
        'ceBezKrajnjegDatuma
        '
        Me.ceBezKrajnjegDatuma.Location = New System.Drawing.Point(331, 119)
        Me.ceBezKrajnjegDatuma.Name = "ceBezKrajnjegDatuma"
        Me.ceBezKrajnjegDatuma.Properties.Caption = "ceBezKrajnjegDatuma"
        Me.ceBezKrajnjegDatuma.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.ceBezKrajnjegDatuma.Properties.RadioGroupIndex = 2
        Me.ceBezKrajnjegDatuma.Size = New System.Drawing.Size(153, 19)
        Me.ceBezKrajnjegDatuma.TabIndex = 5
        Me.ceBezKrajnjegDatuma.TabStop = False
        '
        'ceKrajnjiDatum
        '
        Me.ceKrajnjiDatum.EditValue = True
        Me.ceKrajnjiDatum.Location = New System.Drawing.Point(331, 84)
        Me.ceKrajnjiDatum.Name = "ceKrajnjiDatum"
        Me.ceKrajnjiDatum.Properties.Caption = "ceKrajnjiDatum"
        Me.ceKrajnjiDatum.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.ceKrajnjiDatum.Properties.RadioGroupIndex = 2
        Me.ceKrajnjiDatum.Size = New System.Drawing.Size(133, 19)
        Me.ceKrajnjiDatum.TabIndex = 4
        '
        'deDatumOd
        '
        Me.deDatumOd.EditValue = Nothing
        Me.deDatumOd.Location = New System.Drawing.Point(123, 84)
        Me.deDatumOd.Name = "deDatumOd"
        Me.deDatumOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumOd.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumOd.Properties.NullDate = New Date(1939, 7, 7, 17, 5, 3, 0)
        Me.deDatumOd.Size = New System.Drawing.Size(116, 20)
        Me.deDatumOd.TabIndex = 3
        '
        'lblDatumOd
        '
        Me.lblDatumOd.Location = New System.Drawing.Point(14, 87)
        Me.lblDatumOd.Name = "lblDatumOd"
        Me.lblDatumOd.Size = New System.Drawing.Size(55, 13)
        Me.lblDatumOd.TabIndex = 2
        Me.lblDatumOd.Text = "lblDatumOd"
        '
        'vrijemeIzvrsavanja
        '
        Me.vrijemeIzvrsavanja.EditValue = New Date(2010, 10, 26, 0, 0, 0, 0)
        Me.vrijemeIzvrsavanja.Location = New System.Drawing.Point(123, 45)
        Me.vrijemeIzvrsavanja.Name = "vrijemeIzvrsavanja"
        Me.vrijemeIzvrsavanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.vrijemeIzvrsavanja.Size = New System.Drawing.Size(116, 20)
        Me.vrijemeIzvrsavanja.TabIndex = 1
        '
        'lblVrijeme
        '
        Me.lblVrijeme.Location = New System.Drawing.Point(14, 48)
        Me.lblVrijeme.Name = "lblVrijeme"
        Me.lblVrijeme.Size = New System.Drawing.Size(45, 13)
        Me.lblVrijeme.TabIndex = 0
        Me.lblVrijeme.Text = "lblVrijeme"
        '
        'btnSnimi
        '
        Me.btnSnimi.Location = New System.Drawing.Point(488, 297)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 31)
        Me.btnSnimi.TabIndex = 7
        Me.btnSnimi.Text = "btnSnimi"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(584, 297)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(90, 31)
        Me.btnOtkazi.TabIndex = 8
        Me.btnOtkazi.Text = "btnOtkazi"
        '
        'FaktureSCHForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOtkazi
        Me.ClientSize = New System.Drawing.Size(686, 340)
        Me.Controls.Add(Me.btnOtkazi)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.GCScheduler)
        Me.Controls.Add(Me.GCPonavljanje)
        Me.Controls.Add(Me.MjesecnoPonavljanje)
        Me.Controls.Add(Me.DnevnoPonavljanje)
        Me.Controls.Add(Me.SedmicnoPonavljanje)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FaktureSCHForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureSCHForm"
        CType(Me.rgPonavljanje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPonavljanje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCPonavljanje.ResumeLayout(False)
        CType(Me.GCScheduler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GCScheduler.ResumeLayout(False)
        Me.GCScheduler.PerformLayout()
        CType(Me.ceOmogucen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deKrajnjiDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceBezKrajnjegDatuma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceKrajnjiDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vrijemeIzvrsavanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rgPonavljanje As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DnevnoPonavljanje As DevExpress.XtraScheduler.UI.DailyRecurrenceControl
    Friend WithEvents SedmicnoPonavljanje As DevExpress.XtraScheduler.UI.WeeklyRecurrenceControl
    Friend WithEvents MjesecnoPonavljanje As DevExpress.XtraScheduler.UI.MonthlyRecurrenceControl
    Friend WithEvents GCPonavljanje As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GCScheduler As DevExpress.XtraEditors.GroupControl
    Friend WithEvents deDatumOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumOd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents vrijemeIzvrsavanja As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lblVrijeme As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deKrajnjiDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ceBezKrajnjegDatuma As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceKrajnjiDatum As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceOmogucen As DevExpress.XtraEditors.CheckEdit
End Class
