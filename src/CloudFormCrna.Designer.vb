<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CloudFormCrna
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
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ceCrnaLista = New DevExpress.XtraEditors.CheckEdit()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ceCrnaLista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(12, 268)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnSave.Location = New System.Drawing.Point(279, 268)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(96, 32)
        Me.btnSave.TabIndex = 28
        Me.btnSave.Text = "Snimi"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ceCrnaLista)
        Me.GroupBox1.Controls.Add(Me.deDatum)
        Me.GroupBox1.Controls.Add(Me.lblDatum)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(363, 241)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'ceCrnaLista
        '
        Me.ceCrnaLista.Location = New System.Drawing.Point(135, 92)
        Me.ceCrnaLista.Name = "ceCrnaLista"
        Me.ceCrnaLista.Properties.Caption = "Crna Lista"
        Me.ceCrnaLista.Size = New System.Drawing.Size(75, 19)
        Me.ceCrnaLista.TabIndex = 9
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(135, 66)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 8
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(81, 69)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(35, 13)
        Me.lblDatum.TabIndex = 7
        Me.lblDatum.Text = "Datum:"
        '
        'CloudFormCrna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 312)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnIzlaz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CloudFormCrna"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crna Lista"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ceCrnaLista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ceCrnaLista As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
End Class
