<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMUpitnaImportRNForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.LookUpSkladistaNa = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.lbnZaKupca = New DevExpress.XtraEditors.LabelControl()
        Me.txtZaKupca = New DevExpress.XtraEditors.TextEdit()
        Me.lblZaKupca = New DevExpress.XtraEditors.LabelControl()
        Me.lbldatoteka = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatoteka = New DevExpress.XtraEditors.TextEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.lblTender = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpTender = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPoruka = New DevExpress.XtraEditors.LabelControl()
        Me.ProgreSS = New DevExpress.XtraEditors.ProgressBarControl()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSkladistaNa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZaKupca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpTender.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgreSS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(179, 32)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatum.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 59, 56, 0)
        Me.deDatum.Size = New System.Drawing.Size(139, 20)
        Me.deDatum.TabIndex = 1
        '
        'LookUpSkladistaNa
        '
        Me.LookUpSkladistaNa.EnterMoveNextControl = True
        Me.LookUpSkladistaNa.Location = New System.Drawing.Point(179, 58)
        Me.LookUpSkladistaNa.Name = "LookUpSkladistaNa"
        Me.LookUpSkladistaNa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladistaNa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladistaNa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladistaNa.Properties.DropDownRows = 10
        Me.LookUpSkladistaNa.Properties.NullText = ""
        Me.LookUpSkladistaNa.Properties.ShowFooter = False
        Me.LookUpSkladistaNa.Properties.ShowHeader = False
        Me.LookUpSkladistaNa.Size = New System.Drawing.Size(256, 20)
        Me.LookUpSkladistaNa.TabIndex = 3
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(19, 35)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 0
        Me.lblDatum.Text = "lblDatum"
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(19, 61)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 2
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'lbnZaKupca
        '
        Me.lbnZaKupca.Location = New System.Drawing.Point(324, 87)
        Me.lbnZaKupca.Name = "lbnZaKupca"
        Me.lbnZaKupca.Size = New System.Drawing.Size(55, 13)
        Me.lbnZaKupca.TabIndex = 6
        Me.lbnZaKupca.Text = "lbnZaKupca"
        '
        'txtZaKupca
        '
        Me.txtZaKupca.EnterMoveNextControl = True
        Me.txtZaKupca.Location = New System.Drawing.Point(179, 84)
        Me.txtZaKupca.Name = "txtZaKupca"
        Me.txtZaKupca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtZaKupca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtZaKupca.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtZaKupca.Properties.MaxLength = 13
        Me.txtZaKupca.Size = New System.Drawing.Size(139, 20)
        Me.txtZaKupca.TabIndex = 5
        '
        'lblZaKupca
        '
        Me.lblZaKupca.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZaKupca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblZaKupca.Location = New System.Drawing.Point(19, 87)
        Me.lblZaKupca.Name = "lblZaKupca"
        Me.lblZaKupca.Size = New System.Drawing.Size(51, 13)
        Me.lblZaKupca.TabIndex = 4
        Me.lblZaKupca.Text = "lblZaKupca"
        '
        'lbldatoteka
        '
        Me.lbldatoteka.Location = New System.Drawing.Point(19, 139)
        Me.lbldatoteka.Name = "lbldatoteka"
        Me.lbldatoteka.Size = New System.Drawing.Size(53, 13)
        Me.lbldatoteka.TabIndex = 9
        Me.lbldatoteka.Text = "lbldatoteka"
        '
        'txtDatoteka
        '
        Me.txtDatoteka.EnterMoveNextControl = True
        Me.txtDatoteka.Location = New System.Drawing.Point(179, 136)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDatoteka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDatoteka.Properties.MaxLength = 255
        Me.txtDatoteka.Size = New System.Drawing.Size(315, 20)
        Me.txtDatoteka.TabIndex = 10
        '
        'btnIzlaz
        '
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 172)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 13
        Me.btnIzlaz.Text = "btnOtkaziZag"
        '
        'btnSnimi
        '
        Me.btnSnimi.Location = New System.Drawing.Point(445, 172)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(90, 30)
        Me.btnSnimi.TabIndex = 12
        Me.btnSnimi.Text = "btnSnimiZag"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(500, 135)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(35, 21)
        Me.btnBrowse.TabIndex = 11
        Me.btnBrowse.Text = "..."
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'lblTender
        '
        Me.lblTender.Location = New System.Drawing.Point(19, 113)
        Me.lblTender.Name = "lblTender"
        Me.lblTender.Size = New System.Drawing.Size(44, 13)
        Me.lblTender.TabIndex = 7
        Me.lblTender.Text = "lblTender"
        '
        'LookUpTender
        '
        Me.LookUpTender.EnterMoveNextControl = True
        Me.LookUpTender.Location = New System.Drawing.Point(179, 110)
        Me.LookUpTender.Name = "LookUpTender"
        Me.LookUpTender.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpTender.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpTender.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpTender.Properties.DropDownRows = 10
        Me.LookUpTender.Properties.ImmediatePopup = True
        Me.LookUpTender.Properties.NullText = ""
        Me.LookUpTender.Properties.ShowFooter = False
        Me.LookUpTender.Properties.ShowHeader = False
        Me.LookUpTender.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpTender.Size = New System.Drawing.Size(256, 20)
        Me.LookUpTender.TabIndex = 8
        '
        'lblPoruka
        '
        Me.lblPoruka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPoruka.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblPoruka.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPoruka.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblPoruka.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPoruka.Location = New System.Drawing.Point(130, 162)
        Me.lblPoruka.Name = "lblPoruka"
        Me.lblPoruka.Size = New System.Drawing.Size(305, 18)
        Me.lblPoruka.TabIndex = 14
        Me.lblPoruka.Text = "Priprema datoteka u toku..::..molimo pričekajte"
        Me.lblPoruka.Visible = False
        '
        'ProgreSS
        '
        Me.ProgreSS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgreSS.Location = New System.Drawing.Point(164, 184)
        Me.ProgreSS.Name = "ProgreSS"
        Me.ProgreSS.Properties.ShowTitle = True
        Me.ProgreSS.Properties.Step = 1
        Me.ProgreSS.Size = New System.Drawing.Size(234, 18)
        Me.ProgreSS.TabIndex = 76
        Me.ProgreSS.Visible = False
        '
        'RMUpitnaImportRNForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 214)
        Me.Controls.Add(Me.ProgreSS)
        Me.Controls.Add(Me.lblPoruka)
        Me.Controls.Add(Me.lblTender)
        Me.Controls.Add(Me.LookUpTender)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.lbldatoteka)
        Me.Controls.Add(Me.txtDatoteka)
        Me.Controls.Add(Me.lbnZaKupca)
        Me.Controls.Add(Me.txtZaKupca)
        Me.Controls.Add(Me.lblZaKupca)
        Me.Controls.Add(Me.deDatum)
        Me.Controls.Add(Me.LookUpSkladistaNa)
        Me.Controls.Add(Me.lblDatum)
        Me.Controls.Add(Me.lblSkladiste)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMUpitnaImportRNForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMUpitnaImportRNForm"
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSkladistaNa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaKupca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatoteka.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpTender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgreSS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LookUpSkladistaNa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnZaKupca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtZaKupca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblZaKupca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbldatoteka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblTender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpTender As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblPoruka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgreSS As DevExpress.XtraEditors.ProgressBarControl
End Class
