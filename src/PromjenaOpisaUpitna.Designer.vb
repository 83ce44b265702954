<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromjenaOpisaUpitna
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PromjenaOpisaUpitna))
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.txtOpis = New DevExpress.XtraEditors.TextEdit()
        Me.lblOpis = New DevExpress.XtraEditors.LabelControl()
        Me.cePartner = New DevExpress.XtraEditors.CheckEdit()
        Me.ceConcat = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePartner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceConcat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btnIzlaz.TabIndex = 4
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
        Me.btnSnimi.TabIndex = 3
        Me.btnSnimi.Text = "snimi"
        '
        'txtOpis
        '
        Me.txtOpis.EnterMoveNextControl = True
        Me.txtOpis.Location = New System.Drawing.Point(12, 40)
        Me.txtOpis.Name = "txtOpis"
        Me.txtOpis.Size = New System.Drawing.Size(463, 20)
        Me.txtOpis.TabIndex = 0
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(12, 21)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(31, 13)
        Me.lblOpis.TabIndex = 4
        Me.lblOpis.Text = "lblOpis"
        '
        'cePartner
        '
        Me.cePartner.EnterMoveNextControl = True
        Me.cePartner.Location = New System.Drawing.Point(12, 66)
        Me.cePartner.Name = "cePartner"
        Me.cePartner.Properties.Caption = "cePartner"
        Me.cePartner.Size = New System.Drawing.Size(321, 20)
        Me.cePartner.TabIndex = 1
        '
        'ceConcat
        '
        Me.ceConcat.EnterMoveNextControl = True
        Me.ceConcat.Location = New System.Drawing.Point(12, 92)
        Me.ceConcat.Name = "ceConcat"
        Me.ceConcat.Properties.Caption = "ceConcat"
        Me.ceConcat.Size = New System.Drawing.Size(321, 20)
        Me.ceConcat.TabIndex = 2
        '
        'PromjenaOpisaUpitna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(487, 219)
        Me.Controls.Add(Me.ceConcat)
        Me.Controls.Add(Me.cePartner)
        Me.Controls.Add(Me.lblOpis)
        Me.Controls.Add(Me.txtOpis)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnSnimi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("PromjenaOpisaUpitna.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PromjenaOpisaUpitna"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PromjenaOpisaUpitna"
        CType(Me.txtOpis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePartner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceConcat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePartner As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceConcat As DevExpress.XtraEditors.CheckEdit
End Class
