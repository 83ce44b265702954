<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FakturePopustiForm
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
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.cePopust1 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopust1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPopust1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPopust2 = New DevExpress.XtraEditors.TextEdit()
        Me.cePopust2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopust2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPopust3 = New DevExpress.XtraEditors.TextEdit()
        Me.cePopust3 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopust3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPopust4 = New DevExpress.XtraEditors.TextEdit()
        Me.cePopust4 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPopust4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.cePopust1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopust1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopust2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopust3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPopust4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePopust4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTIP
        '
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTIP.Location = New System.Drawing.Point(23, 8)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Size = New System.Drawing.Size(345, 58)
        Me.lblTIP.TabIndex = 0
        Me.lblTIP.Text = "lblTIP"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 301)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrenesi.Appearance.Options.UseFont = True
        Me.btnPrenesi.Location = New System.Drawing.Point(256, 301)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(112, 34)
        Me.btnPrenesi.TabIndex = 13
        Me.btnPrenesi.Text = "snimi"
        '
        'cePopust1
        '
        Me.cePopust1.EnterMoveNextControl = True
        Me.cePopust1.Location = New System.Drawing.Point(113, 98)
        Me.cePopust1.Name = "cePopust1"
        Me.cePopust1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopust1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust1.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust1.Properties.EditFormat.FormatString = "n2"
        Me.cePopust1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust1.Properties.Mask.EditMask = "n2"
        Me.cePopust1.Properties.Precision = 2
        Me.cePopust1.Size = New System.Drawing.Size(105, 20)
        Me.cePopust1.TabIndex = 3
        '
        'lblPopust1
        '
        Me.lblPopust1.Location = New System.Drawing.Point(23, 75)
        Me.lblPopust1.Name = "lblPopust1"
        Me.lblPopust1.Size = New System.Drawing.Size(49, 13)
        Me.lblPopust1.TabIndex = 1
        Me.lblPopust1.Text = "lblPopust1"
        '
        'txtPopust1
        '
        Me.txtPopust1.EnterMoveNextControl = True
        Me.txtPopust1.Location = New System.Drawing.Point(113, 72)
        Me.txtPopust1.Name = "txtPopust1"
        Me.txtPopust1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopust1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopust1.Properties.MaxLength = 24
        Me.txtPopust1.Size = New System.Drawing.Size(197, 20)
        Me.txtPopust1.TabIndex = 2
        '
        'txtPopust2
        '
        Me.txtPopust2.EnterMoveNextControl = True
        Me.txtPopust2.Location = New System.Drawing.Point(113, 124)
        Me.txtPopust2.Name = "txtPopust2"
        Me.txtPopust2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopust2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopust2.Properties.MaxLength = 24
        Me.txtPopust2.Size = New System.Drawing.Size(197, 20)
        Me.txtPopust2.TabIndex = 5
        '
        'cePopust2
        '
        Me.cePopust2.EnterMoveNextControl = True
        Me.cePopust2.Location = New System.Drawing.Point(113, 150)
        Me.cePopust2.Name = "cePopust2"
        Me.cePopust2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopust2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust2.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust2.Properties.EditFormat.FormatString = "n2"
        Me.cePopust2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust2.Properties.Mask.EditMask = "n2"
        Me.cePopust2.Properties.Precision = 2
        Me.cePopust2.Properties.ShowCloseButton = True
        Me.cePopust2.Size = New System.Drawing.Size(105, 20)
        Me.cePopust2.TabIndex = 6
        '
        'lblPopust2
        '
        Me.lblPopust2.Location = New System.Drawing.Point(23, 127)
        Me.lblPopust2.Name = "lblPopust2"
        Me.lblPopust2.Size = New System.Drawing.Size(49, 13)
        Me.lblPopust2.TabIndex = 4
        Me.lblPopust2.Text = "lblPopust2"
        '
        'txtPopust3
        '
        Me.txtPopust3.EnterMoveNextControl = True
        Me.txtPopust3.Location = New System.Drawing.Point(113, 176)
        Me.txtPopust3.Name = "txtPopust3"
        Me.txtPopust3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopust3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopust3.Properties.MaxLength = 24
        Me.txtPopust3.Size = New System.Drawing.Size(197, 20)
        Me.txtPopust3.TabIndex = 8
        '
        'cePopust3
        '
        Me.cePopust3.EnterMoveNextControl = True
        Me.cePopust3.Location = New System.Drawing.Point(113, 202)
        Me.cePopust3.Name = "cePopust3"
        Me.cePopust3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopust3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust3.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust3.Properties.EditFormat.FormatString = "n2"
        Me.cePopust3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust3.Properties.Mask.EditMask = "n2"
        Me.cePopust3.Properties.Precision = 2
        Me.cePopust3.Properties.ShowCloseButton = True
        Me.cePopust3.Size = New System.Drawing.Size(105, 20)
        Me.cePopust3.TabIndex = 9
        '
        'lblPopust3
        '
        Me.lblPopust3.Location = New System.Drawing.Point(23, 179)
        Me.lblPopust3.Name = "lblPopust3"
        Me.lblPopust3.Size = New System.Drawing.Size(49, 13)
        Me.lblPopust3.TabIndex = 7
        Me.lblPopust3.Text = "lblPopust3"
        '
        'txtPopust4
        '
        Me.txtPopust4.EnterMoveNextControl = True
        Me.txtPopust4.Location = New System.Drawing.Point(113, 228)
        Me.txtPopust4.Name = "txtPopust4"
        Me.txtPopust4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopust4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopust4.Properties.MaxLength = 24
        Me.txtPopust4.Size = New System.Drawing.Size(197, 20)
        Me.txtPopust4.TabIndex = 11
        '
        'cePopust4
        '
        Me.cePopust4.EnterMoveNextControl = True
        Me.cePopust4.Location = New System.Drawing.Point(113, 254)
        Me.cePopust4.Name = "cePopust4"
        Me.cePopust4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopust4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust4.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust4.Properties.EditFormat.FormatString = "n2"
        Me.cePopust4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust4.Properties.Mask.EditMask = "n2"
        Me.cePopust4.Properties.Precision = 2
        Me.cePopust4.Properties.ShowCloseButton = True
        Me.cePopust4.Size = New System.Drawing.Size(105, 20)
        Me.cePopust4.TabIndex = 12
        '
        'lblPopust4
        '
        Me.lblPopust4.Location = New System.Drawing.Point(23, 231)
        Me.lblPopust4.Name = "lblPopust4"
        Me.lblPopust4.Size = New System.Drawing.Size(49, 13)
        Me.lblPopust4.TabIndex = 10
        Me.lblPopust4.Text = "lblPopust4"
        '
        'FakturePopustiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 347)
        Me.Controls.Add(Me.txtPopust4)
        Me.Controls.Add(Me.cePopust4)
        Me.Controls.Add(Me.lblPopust4)
        Me.Controls.Add(Me.txtPopust3)
        Me.Controls.Add(Me.cePopust3)
        Me.Controls.Add(Me.lblPopust3)
        Me.Controls.Add(Me.txtPopust2)
        Me.Controls.Add(Me.cePopust2)
        Me.Controls.Add(Me.lblPopust2)
        Me.Controls.Add(Me.txtPopust1)
        Me.Controls.Add(Me.cePopust1)
        Me.Controls.Add(Me.lblPopust1)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.lblTIP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FakturePopustiForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FakturePopustiForm"
        CType(Me.cePopust1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopust1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopust2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopust3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPopust4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePopust4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cePopust1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopust1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPopust1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPopust2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cePopust2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopust2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPopust3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cePopust3 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopust3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPopust4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cePopust4 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopust4 As DevExpress.XtraEditors.LabelControl
End Class
