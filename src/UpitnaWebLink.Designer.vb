<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpitnaWebLink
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpitnaWebLink))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.cboPeriodi = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDoDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deDoDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblOdDatum = New DevExpress.XtraEditors.LabelControl()
        Me.deOdDatum = New DevExpress.XtraEditors.DateEdit()
        Me.txtTB1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTB = New DevExpress.XtraEditors.TextEdit()
        Me.SFD = New System.Windows.Forms.SaveFileDialog()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.ceZAKK = New DevExpress.XtraEditors.CheckEdit()
        Me.chkKreirajFajlZZO = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTB1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceZAKK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKreirajFajlZZO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(82, 245)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 31
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Appearance.Options.UseTextOptions = True
        Me.btnPrintaj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPrintaj.Location = New System.Drawing.Point(285, 245)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 30
        Me.btnPrintaj.Text = "btnPrintaj"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = CType(0S, Short)
        Me.RadioGroup1.Location = New System.Drawing.Point(82, 100)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "TB"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Trial Balance"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2S, Short), "Dnevnik Knjiženja Excel")})
        Me.RadioGroup1.Size = New System.Drawing.Size(299, 129)
        Me.RadioGroup1.TabIndex = 29
        '
        'cboPeriodi
        '
        Me.cboPeriodi.EnterMoveNextControl = True
        Me.cboPeriodi.Location = New System.Drawing.Point(329, 24)
        Me.cboPeriodi.Name = "cboPeriodi"
        Me.cboPeriodi.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboPeriodi.Properties.Appearance.Options.UseBackColor = True
        Me.cboPeriodi.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboPeriodi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPeriodi.Properties.DropDownRows = 8
        Me.cboPeriodi.Size = New System.Drawing.Size(18, 18)
        Me.cboPeriodi.TabIndex = 32
        Me.cboPeriodi.TabStop = False
        '
        'lblDoDatum
        '
        Me.lblDoDatum.Location = New System.Drawing.Point(95, 52)
        Me.lblDoDatum.Name = "lblDoDatum"
        Me.lblDoDatum.Size = New System.Drawing.Size(54, 13)
        Me.lblDoDatum.TabIndex = 26
        Me.lblDoDatum.Text = "lblDoDatum"
        '
        'deDoDatum
        '
        Me.deDoDatum.EditValue = Nothing
        Me.deDoDatum.EnterMoveNextControl = True
        Me.deDoDatum.Location = New System.Drawing.Point(197, 49)
        Me.deDoDatum.Name = "deDoDatum"
        Me.deDoDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDoDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDoDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDoDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDoDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDoDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDoDatum.Properties.Mask.EditMask = ""
        Me.deDoDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDoDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDoDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 1, 33, 0)
        Me.deDoDatum.Size = New System.Drawing.Size(126, 20)
        Me.deDoDatum.TabIndex = 27
        '
        'lblOdDatum
        '
        Me.lblOdDatum.Location = New System.Drawing.Point(95, 26)
        Me.lblOdDatum.Name = "lblOdDatum"
        Me.lblOdDatum.Size = New System.Drawing.Size(55, 13)
        Me.lblOdDatum.TabIndex = 24
        Me.lblOdDatum.Text = "lblOdDatum"
        '
        'deOdDatum
        '
        Me.deOdDatum.EditValue = Nothing
        Me.deOdDatum.EnterMoveNextControl = True
        Me.deOdDatum.Location = New System.Drawing.Point(197, 23)
        Me.deOdDatum.Name = "deOdDatum"
        Me.deOdDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deOdDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deOdDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deOdDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deOdDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deOdDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deOdDatum.Properties.Mask.EditMask = ""
        Me.deOdDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deOdDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deOdDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 1, 22, 0)
        Me.deOdDatum.Size = New System.Drawing.Size(126, 20)
        Me.deOdDatum.TabIndex = 25
        '
        'txtTB1
        '
        Me.txtTB1.EditValue = "TB_RENRILIO_AP01"
        Me.txtTB1.EnterMoveNextControl = True
        Me.txtTB1.Location = New System.Drawing.Point(197, 114)
        Me.txtTB1.Name = "txtTB1"
        Me.txtTB1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTB1.Properties.Appearance.Options.UseFont = True
        Me.txtTB1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTB1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTB1.Properties.MaxLength = 100
        Me.txtTB1.Size = New System.Drawing.Size(148, 20)
        Me.txtTB1.TabIndex = 33
        Me.txtTB1.Tag = ""
        '
        'txtTB
        '
        Me.txtTB.EditValue = "IF_TB001"
        Me.txtTB.EnterMoveNextControl = True
        Me.txtTB.Location = New System.Drawing.Point(197, 153)
        Me.txtTB.Name = "txtTB"
        Me.txtTB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTB.Properties.Appearance.Options.UseFont = True
        Me.txtTB.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTB.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTB.Properties.MaxLength = 100
        Me.txtTB.Size = New System.Drawing.Size(148, 20)
        Me.txtTB.TabIndex = 34
        Me.txtTB.Tag = "lblDok"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Teal
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(0, 52)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 241)
        Me.LabelControl1.TabIndex = 35
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 10)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 36
        '
        'ceZAKK
        '
        Me.ceZAKK.EnterMoveNextControl = True
        Me.ceZAKK.Location = New System.Drawing.Point(195, 75)
        Me.ceZAKK.Name = "ceZAKK"
        Me.ceZAKK.Properties.Caption = "Uzmi i ZAKK "
        Me.ceZAKK.Size = New System.Drawing.Size(128, 20)
        Me.ceZAKK.TabIndex = 37
        '
        'chkKreirajFajlZZO
        '
        Me.chkKreirajFajlZZO.EnterMoveNextControl = True
        Me.chkKreirajFajlZZO.Location = New System.Drawing.Point(195, 101)
        Me.chkKreirajFajlZZO.Name = "chkKreirajFajlZZO"
        Me.chkKreirajFajlZZO.Properties.Caption = "Kreiraj datoteku za ZZO KS"
        Me.chkKreirajFajlZZO.Size = New System.Drawing.Size(177, 20)
        Me.chkKreirajFajlZZO.TabIndex = 38
        Me.chkKreirajFajlZZO.Visible = False
        '
        'UpitnaWebLink
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(393, 289)
        Me.Controls.Add(Me.chkKreirajFajlZZO)
        Me.Controls.Add(Me.ceZAKK)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtTB)
        Me.Controls.Add(Me.txtTB1)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Controls.Add(Me.cboPeriodi)
        Me.Controls.Add(Me.lblDoDatum)
        Me.Controls.Add(Me.deDoDatum)
        Me.Controls.Add(Me.lblOdDatum)
        Me.Controls.Add(Me.deOdDatum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpitnaWebLink"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UpitnaWebLink"
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDoDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deOdDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTB1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceZAKK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKreirajFajlZZO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDoDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDoDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deOdDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtTB1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTB As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ceZAKK As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKreirajFajlZZO As DevExpress.XtraEditors.CheckEdit
End Class
