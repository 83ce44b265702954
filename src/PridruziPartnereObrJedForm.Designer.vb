<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PridruziPartnereObrJedForm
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
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.GVPartneri = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnPrenesi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblObrJed
        '
        Me.lblObrJed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblObrJed.Location = New System.Drawing.Point(12, 15)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(400, 13)
        Me.lblObrJed.TabIndex = 0
        Me.lblObrJed.Text = "Obracunska jedinica"
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.Location = New System.Drawing.Point(12, 36)
        Me.GCPartneri.MainView = Me.GVPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(536, 390)
        Me.GCPartneri.TabIndex = 1
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPartneri})
        '
        'GVPartneri
        '
        Me.GVPartneri.GridControl = Me.GCPartneri
        Me.GVPartneri.Name = "GVPartneri"
        Me.GVPartneri.OptionsBehavior.Editable = False
        Me.GVPartneri.OptionsView.ShowGroupPanel = False
        '
        'btnPrenesi
        '
        Me.btnPrenesi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrenesi.Location = New System.Drawing.Point(12, 438)
        Me.btnPrenesi.Name = "btnPrenesi"
        Me.btnPrenesi.Size = New System.Drawing.Size(110, 32)
        Me.btnPrenesi.TabIndex = 2
        Me.btnPrenesi.Text = "Pridruzi"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(452, 438)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 3
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PridruziPartnereObrJedForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 480)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrenesi)
        Me.Controls.Add(Me.GCPartneri)
        Me.Controls.Add(Me.lblObrJed)
        Me.Name = "PridruziPartnereObrJedForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pridruzi partnere obracunskoj jedinici"
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCPartneri As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVPartneri As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
