<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class GKRasporedTroskovaForm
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
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.txtIznos = New DevExpress.XtraEditors.TextEdit()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.chkStorno = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.txtIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStorno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblIznos
        '
        Me.lblIznos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIznos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblIznos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIznos.Location = New System.Drawing.Point(12, 15)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(227, 14)
        Me.lblIznos.TabIndex = 12
        Me.lblIznos.Text = "lblIznos"
        '
        'txtIznos
        '
        Me.txtIznos.EditValue = ""
        Me.txtIznos.Enabled = False
        Me.txtIznos.EnterMoveNextControl = True
        Me.txtIznos.Location = New System.Drawing.Point(247, 12)
        Me.txtIznos.Name = "txtIznos"
        Me.txtIznos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtIznos.Properties.Appearance.Options.UseFont = True
        Me.txtIznos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtIznos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIznos.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIznos.Properties.MaxLength = 6
        Me.txtIznos.Size = New System.Drawing.Size(170, 20)
        Me.txtIznos.TabIndex = 13
        Me.txtIznos.Tag = ""
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnIzlaz.Appearance.Options.UseFont = True
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 635)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(112, 34)
        Me.btnIzlaz.TabIndex = 304
        Me.btnIzlaz.Text = "izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSnimi.Appearance.Options.UseFont = True
        Me.btnSnimi.Location = New System.Drawing.Point(306, 635)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(112, 34)
        Me.btnSnimi.TabIndex = 303
        Me.btnSnimi.Text = "snimi"
        '
        'chkStorno
        '
        Me.chkStorno.Location = New System.Drawing.Point(229, 643)
        Me.chkStorno.Name = "chkStorno"
        Me.chkStorno.Properties.Caption = "Storno"
        Me.chkStorno.Size = New System.Drawing.Size(71, 19)
        Me.chkStorno.TabIndex = 305
        '
        'GKRasporedTroskovaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(430, 681)
        Me.Controls.Add(Me.chkStorno)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.lblIznos)
        Me.Controls.Add(Me.txtIznos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GKRasporedTroskovaForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GKRasporedTroskovaForm"
        CType(Me.txtIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStorno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIznos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkStorno As DevExpress.XtraEditors.CheckEdit

End Class
