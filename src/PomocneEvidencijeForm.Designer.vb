<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PomocneEvidencijeForm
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
        Me.lblSerBr = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerBr = New DevExpress.XtraEditors.TextEdit()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.txtSifra = New DevExpress.XtraEditors.TextEdit()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.seTip = New DevExpress.XtraEditors.SpinEdit()
        Me.btnPrikazi = New DevExpress.XtraEditors.SimpleButton()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSerBr
        '
        Me.lblSerBr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSerBr.Location = New System.Drawing.Point(12, 15)
        Me.lblSerBr.Name = "lblSerBr"
        Me.lblSerBr.Size = New System.Drawing.Size(70, 13)
        Me.lblSerBr.TabIndex = 0
        Me.lblSerBr.Text = "Serijski broj"
        '
        'txtSerBr
        '
        Me.txtSerBr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSerBr.Location = New System.Drawing.Point(86, 12)
        Me.txtSerBr.Name = "txtSerBr"
        Me.txtSerBr.Size = New System.Drawing.Size(150, 20)
        Me.txtSerBr.TabIndex = 1
        '
        'lblSifra
        '
        Me.lblSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSifra.Location = New System.Drawing.Point(246, 15)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(40, 13)
        Me.lblSifra.TabIndex = 2
        Me.lblSifra.Text = "Artikal"
        '
        'txtSifra
        '
        Me.txtSifra.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSifra.Location = New System.Drawing.Point(290, 12)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Size = New System.Drawing.Size(120, 20)
        Me.txtSifra.TabIndex = 3
        '
        'lblTip
        '
        Me.lblTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTip.Location = New System.Drawing.Point(420, 15)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(80, 13)
        Me.lblTip.TabIndex = 4
        Me.lblTip.Text = "Tip evidencije"
        '
        'seTip
        '
        Me.seTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seTip.Location = New System.Drawing.Point(504, 12)
        Me.seTip.Name = "seTip"
        Me.seTip.Size = New System.Drawing.Size(60, 20)
        Me.seTip.TabIndex = 5
        '
        'btnPrikazi
        '
        Me.btnPrikazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrikazi.Location = New System.Drawing.Point(803, 10)
        Me.btnPrikazi.Name = "btnPrikazi"
        Me.btnPrikazi.Size = New System.Drawing.Size(85, 23)
        Me.btnPrikazi.TabIndex = 6
        Me.btnPrikazi.Text = "Prikaži"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 42)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(876, 434)
        Me.GControl.TabIndex = 7
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsView.ShowGroupPanel = False
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(803, 486)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(85, 23)
        Me.btnIzlaz.TabIndex = 8
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PomocneEvidencijeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnPrikazi)
        Me.Controls.Add(Me.seTip)
        Me.Controls.Add(Me.lblTip)
        Me.Controls.Add(Me.txtSifra)
        Me.Controls.Add(Me.lblSifra)
        Me.Controls.Add(Me.txtSerBr)
        Me.Controls.Add(Me.lblSerBr)
        Me.Name = "PomocneEvidencijeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pomoćne evidencije"
        CType(Me.txtSerBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSerBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seTip As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnPrikazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton

End Class
