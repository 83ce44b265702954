<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TouchPOSAdminForm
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
        Me.lblKonobar = New DevExpress.XtraEditors.LabelControl()
        Me.lblSmjena = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPregled = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKrajSmjene = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKonobar
        '
        Me.lblKonobar.Location = New System.Drawing.Point(12, 12)
        Me.lblKonobar.Name = "lblKonobar"
        Me.lblKonobar.Size = New System.Drawing.Size(736, 16)
        Me.lblKonobar.TabIndex = 0
        Me.lblKonobar.Text = "Konobar"
        '
        'lblSmjena
        '
        Me.lblSmjena.Location = New System.Drawing.Point(12, 34)
        Me.lblSmjena.Name = "lblSmjena"
        Me.lblSmjena.Size = New System.Drawing.Size(736, 16)
        Me.lblSmjena.TabIndex = 1
        Me.lblSmjena.Text = "Smjena"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 58)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(736, 400)
        Me.GControl.TabIndex = 2
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'btnPregled
        '
        Me.btnPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPregled.Location = New System.Drawing.Point(12, 472)
        Me.btnPregled.Name = "btnPregled"
        Me.btnPregled.Size = New System.Drawing.Size(170, 56)
        Me.btnPregled.TabIndex = 3
        Me.btnPregled.Text = "Pregled smjene"
        '
        'btnKrajSmjene
        '
        Me.btnKrajSmjene.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnKrajSmjene.Location = New System.Drawing.Point(190, 472)
        Me.btnKrajSmjene.Name = "btnKrajSmjene"
        Me.btnKrajSmjene.Size = New System.Drawing.Size(170, 56)
        Me.btnKrajSmjene.TabIndex = 4
        Me.btnKrajSmjene.Text = "Zakljuci smjenu"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(578, 472)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(170, 56)
        Me.btnIzlaz.TabIndex = 5
        Me.btnIzlaz.Text = "Izlaz"
        '
        'TouchPOSAdminForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 540)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnKrajSmjene)
        Me.Controls.Add(Me.btnPregled)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lblSmjena)
        Me.Controls.Add(Me.lblKonobar)
        Me.Name = "TouchPOSAdminForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administracija"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblKonobar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSmjena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPregled As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKrajSmjene As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
