<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PotrosackaKarticaPregled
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
        Me.lblKartica = New DevExpress.XtraEditors.LabelControl()
        Me.lblStanje = New DevExpress.XtraEditors.LabelControl()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblIznos = New DevExpress.XtraEditors.LabelControl()
        Me.seIznos = New DevExpress.XtraEditors.SpinEdit()
        Me.btnIskoristi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPonisti = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seIznos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKartica
        '
        Me.lblKartica.Location = New System.Drawing.Point(12, 12)
        Me.lblKartica.Name = "lblKartica"
        Me.lblKartica.Size = New System.Drawing.Size(616, 16)
        Me.lblKartica.TabIndex = 0
        Me.lblKartica.Text = "Kartica"
        '
        'lblStanje
        '
        Me.lblStanje.Location = New System.Drawing.Point(12, 36)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Size = New System.Drawing.Size(616, 16)
        Me.lblStanje.TabIndex = 1
        Me.lblStanje.Text = "Stanje"
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 60)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(616, 300)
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
        'lblIznos
        '
        Me.lblIznos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblIznos.Location = New System.Drawing.Point(12, 376)
        Me.lblIznos.Name = "lblIznos"
        Me.lblIznos.Size = New System.Drawing.Size(120, 13)
        Me.lblIznos.TabIndex = 3
        Me.lblIznos.Text = "Iskoristi bodova"
        '
        'seIznos
        '
        Me.seIznos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.seIznos.Location = New System.Drawing.Point(140, 372)
        Me.seIznos.Name = "seIznos"
        Me.seIznos.Size = New System.Drawing.Size(120, 20)
        Me.seIznos.TabIndex = 4
        '
        'btnIskoristi
        '
        Me.btnIskoristi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnIskoristi.Location = New System.Drawing.Point(12, 414)
        Me.btnIskoristi.Name = "btnIskoristi"
        Me.btnIskoristi.Size = New System.Drawing.Size(120, 30)
        Me.btnIskoristi.TabIndex = 5
        Me.btnIskoristi.Text = "Iskoristi bodove"
        '
        'btnPonisti
        '
        Me.btnPonisti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPonisti.Location = New System.Drawing.Point(138, 414)
        Me.btnPonisti.Name = "btnPonisti"
        Me.btnPonisti.Size = New System.Drawing.Size(120, 30)
        Me.btnPonisti.TabIndex = 6
        Me.btnPonisti.Text = "Ponisti karticu"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Location = New System.Drawing.Point(538, 414)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(90, 30)
        Me.btnIzlaz.TabIndex = 7
        Me.btnIzlaz.Text = "Izlaz"
        '
        'PotrosackaKarticaPregled
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 460)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPonisti)
        Me.Controls.Add(Me.btnIskoristi)
        Me.Controls.Add(Me.seIznos)
        Me.Controls.Add(Me.lblIznos)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.lblStanje)
        Me.Controls.Add(Me.lblKartica)
        Me.Name = "PotrosackaKarticaPregled"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Potrosacka kartica"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seIznos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblKartica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStanje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seIznos As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnIskoristi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPonisti As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
End Class
