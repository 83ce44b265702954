<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SSInventuraZag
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNapomena = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNapomena = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.txtBroj = New DevExpress.XtraEditors.TextEdit()
        Me.lblBroj = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 317)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 102
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Appearance.Options.UseTextOptions = True
        Me.btnSnimi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSnimi.Location = New System.Drawing.Point(476, 317)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 101
        Me.btnSnimi.Text = "btnSnimi"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtNapomena)
        Me.GroupControl1.Controls.Add(Me.lblNapomena)
        Me.GroupControl1.Controls.Add(Me.deDatum)
        Me.GroupControl1.Controls.Add(Me.lblDatum)
        Me.GroupControl1.Controls.Add(Me.txtBroj)
        Me.GroupControl1.Controls.Add(Me.lblBroj)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(560, 299)
        Me.GroupControl1.TabIndex = 0
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(138, 85)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 200
        Me.txtNapomena.Size = New System.Drawing.Size(394, 95)
        Me.txtNapomena.TabIndex = 3
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNapomena.Location = New System.Drawing.Point(20, 86)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 30
        Me.lblNapomena.Text = "lblNapomena"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(138, 59)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 45, 6, 0)
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 2
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(20, 62)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 28
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(138, 33)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(159, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(20, 36)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 26
        Me.lblBroj.Text = "lblBroj"
        '
        'SSInventuraZag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(584, 361)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnSnimi)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "SSInventuraZag"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSInventuraZag"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtNapomena.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBroj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
End Class
