<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KnjigaRokovaProjena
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
        Me.cboSifra = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.deIzRoka = New DevExpress.XtraEditors.DateEdit()
        Me.deURok = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSkladiste = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatumaDokumenta = New DevExpress.XtraEditors.DateEdit()
        Me.deOdDatumaDokumenta = New DevExpress.XtraEditors.DateEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPromjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEAN128 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOdBrojaDokumenta = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDoBrojaDokumenta = New DevExpress.XtraEditors.TextEdit()
        CType(Me.cboSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deIzRoka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deIzRoka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deURok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deURok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSkladiste.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatumaDokumenta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatumaDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatumaDokumenta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatumaDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOdBrojaDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDoBrojaDokumenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboSifra
        '
        Me.cboSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSifra.EnterMoveNextControl = True
        Me.cboSifra.Location = New System.Drawing.Point(85, 25)
        Me.cboSifra.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboSifra.Name = "cboSifra"
        Me.cboSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboSifra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSifra.Properties.NullText = ""
        Me.cboSifra.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnEachKeyPress
        Me.cboSifra.Properties.ShowFooter = False
        Me.cboSifra.Properties.ShowHeader = False
        Me.cboSifra.Size = New System.Drawing.Size(310, 20)
        Me.cboSifra.TabIndex = 0
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(11, 28)
        Me.lblSifra.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(26, 13)
        Me.lblSifra.TabIndex = 10
        Me.lblSifra.Text = "Šifra:"
        '
        'deIzRoka
        '
        Me.deIzRoka.EditValue = Nothing
        Me.deIzRoka.EnterMoveNextControl = True
        Me.deIzRoka.Location = New System.Drawing.Point(157, 51)
        Me.deIzRoka.Name = "deIzRoka"
        Me.deIzRoka.Properties.Appearance.Options.UseTextOptions = True
        Me.deIzRoka.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deIzRoka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deIzRoka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deIzRoka.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deIzRoka.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deIzRoka.Properties.Mask.EditMask = ""
        Me.deIzRoka.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deIzRoka.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deIzRoka.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deIzRoka.Size = New System.Drawing.Size(123, 20)
        Me.deIzRoka.TabIndex = 1
        '
        'deURok
        '
        Me.deURok.EditValue = Nothing
        Me.deURok.EnterMoveNextControl = True
        Me.deURok.Location = New System.Drawing.Point(157, 77)
        Me.deURok.Name = "deURok"
        Me.deURok.Properties.Appearance.Options.UseTextOptions = True
        Me.deURok.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deURok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deURok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deURok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deURok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deURok.Properties.Mask.EditMask = ""
        Me.deURok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deURok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deURok.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deURok.Size = New System.Drawing.Size(123, 20)
        Me.deURok.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(11, 54)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Iz Roka:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(11, 80)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "U Rok:"
        '
        'cboSkladiste
        '
        Me.cboSkladiste.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSkladiste.EnterMoveNextControl = True
        Me.cboSkladiste.Location = New System.Drawing.Point(85, 103)
        Me.cboSkladiste.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cboSkladiste.Name = "cboSkladiste"
        Me.cboSkladiste.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboSkladiste.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboSkladiste.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSkladiste.Properties.NullText = ""
        Me.cboSkladiste.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnEachKeyPress
        Me.cboSkladiste.Properties.ShowFooter = False
        Me.cboSkladiste.Properties.ShowHeader = False
        Me.cboSkladiste.Size = New System.Drawing.Size(310, 20)
        Me.cboSkladiste.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(11, 106)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl3.TabIndex = 16
        Me.LabelControl3.Text = "Skladište:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(11, 158)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl4.TabIndex = 20
        Me.LabelControl4.Text = "Do Datuma Dokumenta:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(11, 132)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(115, 13)
        Me.LabelControl5.TabIndex = 19
        Me.LabelControl5.Text = "Od Datuma Dokumenta:"
        '
        'deDoDatumaDokumenta
        '
        Me.deDoDatumaDokumenta.EditValue = Nothing
        Me.deDoDatumaDokumenta.EnterMoveNextControl = True
        Me.deDoDatumaDokumenta.Location = New System.Drawing.Point(157, 155)
        Me.deDoDatumaDokumenta.Name = "deDoDatumaDokumenta"
        Me.deDoDatumaDokumenta.Properties.Appearance.Options.UseTextOptions = True
        Me.deDoDatumaDokumenta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDoDatumaDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatumaDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDatumaDokumenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDatumaDokumenta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatumaDokumenta.Properties.Mask.EditMask = ""
        Me.deDoDatumaDokumenta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatumaDokumenta.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatumaDokumenta.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deDoDatumaDokumenta.Size = New System.Drawing.Size(123, 20)
        Me.deDoDatumaDokumenta.TabIndex = 5
        '
        'deOdDatumaDokumenta
        '
        Me.deOdDatumaDokumenta.EditValue = Nothing
        Me.deOdDatumaDokumenta.EnterMoveNextControl = True
        Me.deOdDatumaDokumenta.Location = New System.Drawing.Point(157, 129)
        Me.deOdDatumaDokumenta.Name = "deOdDatumaDokumenta"
        Me.deOdDatumaDokumenta.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatumaDokumenta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatumaDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatumaDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatumaDokumenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatumaDokumenta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatumaDokumenta.Properties.Mask.EditMask = ""
        Me.deOdDatumaDokumenta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatumaDokumenta.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatumaDokumenta.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deOdDatumaDokumenta.Size = New System.Drawing.Size(123, 20)
        Me.deOdDatumaDokumenta.TabIndex = 4
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(11, 238)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPromjeni
        '
        Me.btnPromjeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPromjeni.Appearance.Options.UseTextOptions = True
        Me.btnPromjeni.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPromjeni.Location = New System.Drawing.Point(298, 238)
        Me.btnPromjeni.Name = "btnPromjeni"
        Me.btnPromjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnPromjeni.TabIndex = 101
        Me.btnPromjeni.Text = "Promjeni"
        '
        'lblEAN128
        '
        Me.lblEAN128.Location = New System.Drawing.Point(12, 184)
        Me.lblEAN128.Name = "lblEAN128"
        Me.lblEAN128.Size = New System.Drawing.Size(97, 13)
        Me.lblEAN128.TabIndex = 104
        Me.lblEAN128.Text = "Od Broj Dokumenta:"
        '
        'txtOdBrojaDokumenta
        '
        Me.txtOdBrojaDokumenta.EnterMoveNextControl = True
        Me.txtOdBrojaDokumenta.Location = New System.Drawing.Point(157, 181)
        Me.txtOdBrojaDokumenta.Name = "txtOdBrojaDokumenta"
        Me.txtOdBrojaDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOdBrojaDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOdBrojaDokumenta.Properties.MaxLength = 20
        Me.txtOdBrojaDokumenta.Size = New System.Drawing.Size(123, 20)
        Me.txtOdBrojaDokumenta.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(12, 210)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl6.TabIndex = 106
        Me.LabelControl6.Text = "Do Broj Dokumenta:"
        '
        'txtDoBrojaDokumenta
        '
        Me.txtDoBrojaDokumenta.EnterMoveNextControl = True
        Me.txtDoBrojaDokumenta.Location = New System.Drawing.Point(157, 207)
        Me.txtDoBrojaDokumenta.Name = "txtDoBrojaDokumenta"
        Me.txtDoBrojaDokumenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDoBrojaDokumenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDoBrojaDokumenta.Properties.MaxLength = 20
        Me.txtDoBrojaDokumenta.Size = New System.Drawing.Size(123, 20)
        Me.txtDoBrojaDokumenta.TabIndex = 7
        '
        'KnjigaRokovaProjena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(406, 282)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtDoBrojaDokumenta)
        Me.Controls.Add(Me.lblEAN128)
        Me.Controls.Add(Me.txtOdBrojaDokumenta)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPromjeni)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.deDoDatumaDokumenta)
        Me.Controls.Add(Me.deOdDatumaDokumenta)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cboSkladiste)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.deURok)
        Me.Controls.Add(Me.deIzRoka)
        Me.Controls.Add(Me.lblSifra)
        Me.Controls.Add(Me.cboSifra)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KnjigaRokovaProjena"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Promjena Rokova (Fakture)"
        CType(Me.cboSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deIzRoka.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deIzRoka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deURok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deURok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSkladiste.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatumaDokumenta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatumaDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatumaDokumenta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatumaDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOdBrojaDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDoBrojaDokumenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboSifra As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deIzRoka As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deURok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSkladiste As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatumaDokumenta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deOdDatumaDokumenta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPromjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEAN128 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOdBrojaDokumenta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDoBrojaDokumenta As DevExpress.XtraEditors.TextEdit
End Class
