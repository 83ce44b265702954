Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMRokUpitna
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RMRokUpitna))
        Me.lblROK = New DevExpress.XtraEditors.LabelControl()
        Me.deRok = New DevExpress.XtraEditors.DateEdit()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartner = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.rgSintAnalitika = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgSintAnalitika.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblROK
        '
        Me.lblROK.Location = New System.Drawing.Point(71, 94)
        Me.lblROK.Name = "lblROK"
        Me.lblROK.Size = New System.Drawing.Size(31, 13)
        Me.lblROK.TabIndex = 4
        Me.lblROK.Text = "lblROK"
        '
        'deRok
        '
        Me.deRok.EditValue = Nothing
        Me.deRok.EnterMoveNextControl = True
        Me.deRok.Location = New System.Drawing.Point(166, 91)
        Me.deRok.Name = "deRok"
        Me.deRok.Properties.Appearance.Options.UseTextOptions = True
        Me.deRok.Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Center
        Me.deRok.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRok.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRok.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.deRok.Properties.AppearanceFocused.TextOptions.HAlignment = HorzAlignment.Center
        Me.deRok.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRok.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRok.Properties.Mask.EditMask = ""
        Me.deRok.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRok.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deRok.Properties.NullDate = New Date(1939, 7, 7, 16, 58, 34, 0)
        Me.deRok.Size = New System.Drawing.Size(126, 20)
        Me.deRok.TabIndex = 2
        '
        'lbnSifra
        '
        Me.lbnSifra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifra.Location = New System.Drawing.Point(298, 66)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(234, 18)
        Me.lbnSifra.TabIndex = 8
        Me.lbnSifra.Text = "lbnSifra"
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(166, 65)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(126, 20)
        Me.txtSifra.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(71, 68)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 6
        Me.lblSifra.Text = "lblSifra"
        '
        'lbnPartner
        '
        Me.lbnPartner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnPartner.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnPartner.Location = New System.Drawing.Point(298, 40)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(234, 18)
        Me.lbnPartner.TabIndex = 11
        Me.lbnPartner.Text = "lbnPartner"
        '
        'txtPartner
        '
        Me.txtPartner.EnterMoveNextControl = True
        Me.txtPartner.Location = New System.Drawing.Point(166, 39)
        Me.txtPartner.Name = "txtPartner"
        Me.txtPartner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPartner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPartner.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPartner.Properties.MaxLength = 31
        Me.txtPartner.Size = New System.Drawing.Size(126, 20)
        Me.txtPartner.TabIndex = 0
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(71, 42)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 9
        Me.lblPartner.Text = "lblPartner"
        '
        'rgSintAnalitika
        '
        Me.rgSintAnalitika.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgSintAnalitika.EditValue = CType(0, Byte)
        Me.rgSintAnalitika.EnterMoveNextControl = True
        Me.rgSintAnalitika.Location = New System.Drawing.Point(11, 24)
        Me.rgSintAnalitika.Name = "rgSintAnalitika"
        Me.rgSintAnalitika.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgSintAnalitika.Properties.Appearance.Options.UseBackColor = True
        Me.rgSintAnalitika.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgSintAnalitika.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "FEFO"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "K Metoda")})
        Me.rgSintAnalitika.Size = New System.Drawing.Size(110, 71)
        Me.rgSintAnalitika.TabIndex = 103
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.rgSintAnalitika)
        Me.GroupControl1.Location = New System.Drawing.Point(166, 121)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(126, 100)
        Me.GroupControl1.TabIndex = 104
        Me.GroupControl1.Text = "Metod"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(436, 240)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 101
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 240)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(475, 3)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 110
        '
        'RMRokUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(545, 284)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lbnPartner)
        Me.Controls.Add(Me.txtPartner)
        Me.Controls.Add(Me.lblPartner)
        Me.Controls.Add(Me.lbnSifra)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lblSifra)
        Me.Controls.Add(Me.lblROK)
        Me.Controls.Add(Me.deRok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RMRokUpitna"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RMRokUpitna"
        CType(Me.deRok.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deRok.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgSintAnalitika.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblROK As LabelControl
    Friend WithEvents deRok As DateEdit
    Friend WithEvents lbnSifra As LabelControl
    Friend WithEvents txtSifra As TextEdit
    Friend WithEvents lblSifra As LabelControl
    Friend WithEvents lbnPartner As LabelControl
    Friend WithEvents txtPartner As TextEdit
    Friend WithEvents lblPartner As LabelControl
    Friend WithEvents rgSintAnalitika As RadioGroup
    Friend WithEvents GroupControl1 As GroupControl
    Friend WithEvents btnPrintaj As SimpleButton
    Friend WithEvents btnIzlaz As SimpleButton
    Friend WithEvents PictureEdit1 As PictureEdit
End Class
