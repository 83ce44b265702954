<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArtikliPreracunZapremine
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(disposing As Boolean)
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ceDuzina = New DevExpress.XtraEditors.CalcEdit()
        Me.ceSirina = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceVisina = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblZapremina = New DevExpress.XtraEditors.LabelControl()
        Me.lbnZapremina = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ceDuzina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSirina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVisina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(47, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Dužina"
        '
        'ceDuzina
        '
        Me.ceDuzina.EnterMoveNextControl = True
        Me.ceDuzina.Location = New System.Drawing.Point(146, 25)
        Me.ceDuzina.Name = "ceDuzina"
        Me.ceDuzina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceDuzina.Size = New System.Drawing.Size(100, 20)
        Me.ceDuzina.TabIndex = 1
        '
        'ceSirina
        '
        Me.ceSirina.EnterMoveNextControl = True
        Me.ceSirina.Location = New System.Drawing.Point(146, 69)
        Me.ceSirina.Name = "ceSirina"
        Me.ceSirina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceSirina.Size = New System.Drawing.Size(100, 20)
        Me.ceSirina.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(47, 72)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Širina"
        '
        'ceVisina
        '
        Me.ceVisina.EnterMoveNextControl = True
        Me.ceVisina.Location = New System.Drawing.Point(146, 113)
        Me.ceVisina.Name = "ceVisina"
        Me.ceVisina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.ceVisina.Size = New System.Drawing.Size(100, 20)
        Me.ceVisina.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(47, 116)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Visina"
        '
        'btnPrenesi
        '
        Me.btnPrenesi.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnPrenesi.Location = New System.Drawing.Point(97, 187)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(123, 32)
        Me.btnPrenesi.TabIndex = 6
        Me.btnPrenesi.Text = "btnPrenesi"
        '
        'lblZapremina
        '
        Me.lblZapremina.Location = New System.Drawing.Point(47, 157)
        Me.lblZapremina.Name = "lblZapremina"
        Me.lblZapremina.Size = New System.Drawing.Size(60, 13)
        Me.lblZapremina.TabIndex = 7
        Me.lblZapremina.Text = "lblZapremina"
        '
        'lbnZapremina
        '
        Me.lbnZapremina.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnZapremina.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnZapremina.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnZapremina.Location = New System.Drawing.Point(146, 154)
        Me.lbnZapremina.Name = "lbnZapremina"
        Me.lbnZapremina.Size = New System.Drawing.Size(100, 20)
        Me.lbnZapremina.TabIndex = 8
        Me.lbnZapremina.Text = "lbnZapremina"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(252, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "cm"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "cm"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(252, 116)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(13, 13)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "cm"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(252, 157)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "m3"
        '
        'ArtikliPreracunZapremine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 231)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.lbnZapremina)
        Me.Controls.Add(Me.lblZapremina)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.ceVisina)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.ceSirina)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.ceDuzina)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ArtikliPreracunZapremine"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ArtikliPreracunZapremine"
        CType(Me.ceDuzina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSirina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVisina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceDuzina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceSirina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceVisina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblZapremina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnZapremina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
