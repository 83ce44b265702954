<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromjenaNalogaUpitna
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PromjenaNalogaUpitna))
        Me.txtBrojNalogaNovi = New DevExpress.XtraEditors.TextEdit()
        Me.lblNoviNalog = New DevExpress.XtraEditors.LabelControl()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBrojNaloga = New DevExpress.XtraEditors.TextEdit()
        Me.lblBrojNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumNaloga = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatumNaloga = New DevExpress.XtraEditors.LabelControl()
        Me.lblVN = New DevExpress.XtraEditors.LabelControl()
        Me.txtVN = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtBrojNalogaNovi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtBrojNalogaNovi
        '
        Me.txtBrojNalogaNovi.EditValue = ""
        Me.txtBrojNalogaNovi.EnterMoveNextControl = True
        Me.txtBrojNalogaNovi.Location = New System.Drawing.Point(137, 144)
        Me.txtBrojNalogaNovi.Name = "txtBrojNalogaNovi"
        Me.txtBrojNalogaNovi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojNalogaNovi.Properties.Appearance.Options.UseFont = True
        Me.txtBrojNalogaNovi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNalogaNovi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNalogaNovi.Properties.Mask.EditMask = "d6"
        Me.txtBrojNalogaNovi.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNalogaNovi.Properties.MaxLength = 6
        Me.txtBrojNalogaNovi.Size = New System.Drawing.Size(148, 20)
        Me.txtBrojNalogaNovi.TabIndex = 0
        '
        'lblNoviNalog
        '
        Me.lblNoviNalog.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNoviNalog.Location = New System.Drawing.Point(45, 147)
        Me.lblNoviNalog.Name = "lblNoviNalog"
        Me.lblNoviNalog.Size = New System.Drawing.Size(64, 14)
        Me.lblNoviNalog.TabIndex = 4
        Me.lblNoviNalog.Text = "lblNoviNalog"
        '
        'lblTIP
        '
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Location = New System.Drawing.Point(45, 127)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Size = New System.Drawing.Size(30, 14)
        Me.lblTIP.TabIndex = 6
        Me.lblTIP.Text = "lblTIP"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 173)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 2
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSnimi.Location = New System.Drawing.Point(363, 173)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 34)
        Me.btnSnimi.TabIndex = 1
        Me.btnSnimi.Text = "snimi"
        '
        'txtBrojNaloga
        '
        Me.txtBrojNaloga.EditValue = ""
        Me.txtBrojNaloga.Enabled = False
        Me.txtBrojNaloga.EnterMoveNextControl = True
        Me.txtBrojNaloga.Location = New System.Drawing.Point(105, 54)
        Me.txtBrojNaloga.Name = "txtBrojNaloga"
        Me.txtBrojNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBrojNaloga.Properties.Appearance.Options.UseFont = True
        Me.txtBrojNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojNaloga.Properties.Mask.EditMask = "d6"
        Me.txtBrojNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojNaloga.Properties.MaxLength = 6
        Me.txtBrojNaloga.Size = New System.Drawing.Size(148, 20)
        Me.txtBrojNaloga.TabIndex = 10
        Me.txtBrojNaloga.TabStop = False
        '
        'lblBrojNaloga
        '
        Me.lblBrojNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrojNaloga.Location = New System.Drawing.Point(12, 57)
        Me.lblBrojNaloga.Name = "lblBrojNaloga"
        Me.lblBrojNaloga.Size = New System.Drawing.Size(68, 14)
        Me.lblBrojNaloga.TabIndex = 9
        Me.lblBrojNaloga.Text = "lblBrojNaloga"
        '
        'deDatumNaloga
        '
        Me.deDatumNaloga.EditValue = Nothing
        Me.deDatumNaloga.Enabled = False
        Me.deDatumNaloga.EnterMoveNextControl = True
        Me.deDatumNaloga.Location = New System.Drawing.Point(105, 80)
        Me.deDatumNaloga.Name = "deDatumNaloga"
        Me.deDatumNaloga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.deDatumNaloga.Properties.Appearance.Options.UseFont = True
        Me.deDatumNaloga.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNaloga.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumNaloga.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNaloga.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNaloga.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNaloga.Properties.CalendarTimeProperties.CloseUpKey = New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.F4)
        Me.deDatumNaloga.Properties.CalendarTimeProperties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Default
        Me.deDatumNaloga.Properties.Mask.EditMask = ""
        Me.deDatumNaloga.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNaloga.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNaloga.Properties.NullDate = New Date(1939, 7, 7, 16, 39, 2, 0)
        Me.deDatumNaloga.Size = New System.Drawing.Size(148, 20)
        Me.deDatumNaloga.TabIndex = 12
        Me.deDatumNaloga.TabStop = False
        '
        'lblDatumNaloga
        '
        Me.lblDatumNaloga.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumNaloga.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDatumNaloga.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDatumNaloga.Location = New System.Drawing.Point(12, 83)
        Me.lblDatumNaloga.Name = "lblDatumNaloga"
        Me.lblDatumNaloga.Size = New System.Drawing.Size(83, 14)
        Me.lblDatumNaloga.TabIndex = 11
        Me.lblDatumNaloga.Text = "lblDatumNaloga"
        '
        'lblVN
        '
        Me.lblVN.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVN.Location = New System.Drawing.Point(12, 31)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Size = New System.Drawing.Size(27, 14)
        Me.lblVN.TabIndex = 13
        Me.lblVN.Text = "lblVN"
        '
        'txtVN
        '
        Me.txtVN.EditValue = ""
        Me.txtVN.Enabled = False
        Me.txtVN.EnterMoveNextControl = True
        Me.txtVN.Location = New System.Drawing.Point(105, 28)
        Me.txtVN.Name = "txtVN"
        Me.txtVN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVN.Properties.Appearance.Options.UseFont = True
        Me.txtVN.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVN.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVN.Properties.Mask.EditMask = "d6"
        Me.txtVN.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtVN.Properties.MaxLength = 6
        Me.txtVN.Size = New System.Drawing.Size(148, 20)
        Me.txtVN.TabIndex = 14
        Me.txtVN.TabStop = False
        '
        'PromjenaNalogaUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(487, 219)
        Me.Controls.Add(Me.txtVN)
        Me.Controls.Add(Me.lblVN)
        Me.Controls.Add(Me.deDatumNaloga)
        Me.Controls.Add(Me.lblDatumNaloga)
        Me.Controls.Add(Me.txtBrojNaloga)
        Me.Controls.Add(Me.lblBrojNaloga)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.txtBrojNalogaNovi)
        Me.Controls.Add(Me.lblNoviNalog)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PromjenaNalogaUpitna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PromjenaNalogaUpitna"
        CType(Me.txtBrojNalogaNovi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBrojNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNaloga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBrojNalogaNovi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNoviNalog As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBrojNaloga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVN As DevExpress.XtraEditors.TextEdit
End Class
